'------------------------------------------------------------------------------
' Typed DataSet CZaiGokiHikakuGenkaiRiekiMeisaiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiGokiHikakuGenkaiRiekiMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiGokiHikakuGenkaiRiekiMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiGokiHikakuGenkaiRiekiMeisaiData"
    
    Private tableC_ZaiGokiHikakuGenkaiRiekiMeisai As C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiGokiHikakuGenkaiRiekiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable(ds.Tables("C_ZaiGokiHikakuGenkaiRiekiMeisai")))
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
    Public ReadOnly Property C_ZaiGokiHikakuGenkaiRiekiMeisai() As C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable
        Get
            Return Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai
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
        Dim cln As CZaiGokiHikakuGenkaiRiekiMeisaiData = CType(MyBase.Clone,CZaiGokiHikakuGenkaiRiekiMeisaiData)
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
            If (Not (ds.Tables("C_ZaiGokiHikakuGenkaiRiekiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable(ds.Tables("C_ZaiGokiHikakuGenkaiRiekiMeisai")))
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
        Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai = CType(MyBase.Tables("C_ZaiGokiHikakuGenkaiRiekiMeisai"),C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai) Is Nothing) Then
                Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiGokiHikakuGenkaiRiekiMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai = New C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiGokiHikakuGenkaiRiekiMeisai() As Boolean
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
        Dim ds As CZaiGokiHikakuGenkaiRiekiMeisaiData = New CZaiGokiHikakuGenkaiRiekiMeisaiData()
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
    Public Delegate Sub C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnKingaku1 As Global.System.Data.DataColumn
        
        Private columnKoseihi1 As Global.System.Data.DataColumn
        
        Private columnKingaku2 As Global.System.Data.DataColumn
        
        Private columnKoseihi2 As Global.System.Data.DataColumn
        
        Private columnZenkiZogen2 As Global.System.Data.DataColumn
        
        Private columnHiritsu2 As Global.System.Data.DataColumn
        
        Private columnKingaku3 As Global.System.Data.DataColumn
        
        Private columnKoseihi3 As Global.System.Data.DataColumn
        
        Private columnZenkiZogen3 As Global.System.Data.DataColumn
        
        Private columnHiritsu3 As Global.System.Data.DataColumn
        
        Private columnKingaku4 As Global.System.Data.DataColumn
        
        Private columnKoseihi4 As Global.System.Data.DataColumn
        
        Private columnZenkiZogen4 As Global.System.Data.DataColumn
        
        Private columnHiritsu4 As Global.System.Data.DataColumn
        
        Private columnKingaku5 As Global.System.Data.DataColumn
        
        Private columnKoseihi5 As Global.System.Data.DataColumn
        
        Private columnZenkiZogen5 As Global.System.Data.DataColumn
        
        Private columnHiritsu5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiGokiHikakuGenkaiRiekiMeisai"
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
        Public ReadOnly Property HyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoKbn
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
        Public ReadOnly Property Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Koseihi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Koseihi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZogen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZogen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Hiritsu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiritsu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Koseihi3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihi3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZogen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZogen3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Hiritsu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiritsu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Koseihi4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihi4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZogen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZogen4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Hiritsu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiritsu4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Koseihi5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihi5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZogen5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZogen5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Hiritsu5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiritsu5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChanging As C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChanged As C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiMeisaiRowDeleting As C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiMeisaiRowDeleted As C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiGokiHikakuGenkaiRiekiMeisaiRow(ByVal row As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiGokiHikakuGenkaiRiekiMeisaiRow(ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, ByVal GyoKbn As Integer, ByVal KamokuName As String, ByVal Kingaku1 As Decimal, ByVal Koseihi1 As String, ByVal Kingaku2 As Decimal, ByVal Koseihi2 As String, ByVal ZenkiZogen2 As String, ByVal Hiritsu2 As String, ByVal Kingaku3 As Decimal, ByVal Koseihi3 As String, ByVal ZenkiZogen3 As String, ByVal Hiritsu3 As String, ByVal Kingaku4 As Decimal, ByVal Koseihi4 As String, ByVal ZenkiZogen4 As String, ByVal Hiritsu4 As String, ByVal Kingaku5 As Decimal, ByVal Koseihi5 As String, ByVal ZenkiZogen5 As String, ByVal Hiritsu5 As String) As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
            Dim rowC_ZaiGokiHikakuGenkaiRiekiMeisaiRow As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow = CType(Me.NewRow,C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {HyoKbn, GyoRenban, GyoKbn, KamokuName, Kingaku1, Koseihi1, Kingaku2, Koseihi2, ZenkiZogen2, Hiritsu2, Kingaku3, Koseihi3, ZenkiZogen3, Hiritsu3, Kingaku4, Koseihi4, ZenkiZogen4, Hiritsu4, Kingaku5, Koseihi5, ZenkiZogen5, Hiritsu5}
            rowC_ZaiGokiHikakuGenkaiRiekiMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
            Return rowC_ZaiGokiHikakuGenkaiRiekiMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable = CType(MyBase.Clone,C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnKingaku1 = MyBase.Columns("Kingaku1")
            Me.columnKoseihi1 = MyBase.Columns("Koseihi1")
            Me.columnKingaku2 = MyBase.Columns("Kingaku2")
            Me.columnKoseihi2 = MyBase.Columns("Koseihi2")
            Me.columnZenkiZogen2 = MyBase.Columns("ZenkiZogen2")
            Me.columnHiritsu2 = MyBase.Columns("Hiritsu2")
            Me.columnKingaku3 = MyBase.Columns("Kingaku3")
            Me.columnKoseihi3 = MyBase.Columns("Koseihi3")
            Me.columnZenkiZogen3 = MyBase.Columns("ZenkiZogen3")
            Me.columnHiritsu3 = MyBase.Columns("Hiritsu3")
            Me.columnKingaku4 = MyBase.Columns("Kingaku4")
            Me.columnKoseihi4 = MyBase.Columns("Koseihi4")
            Me.columnZenkiZogen4 = MyBase.Columns("ZenkiZogen4")
            Me.columnHiritsu4 = MyBase.Columns("Hiritsu4")
            Me.columnKingaku5 = MyBase.Columns("Kingaku5")
            Me.columnKoseihi5 = MyBase.Columns("Koseihi5")
            Me.columnZenkiZogen5 = MyBase.Columns("ZenkiZogen5")
            Me.columnHiritsu5 = MyBase.Columns("Hiritsu5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHyoKbn = New Global.System.Data.DataColumn("HyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKingaku1 = New Global.System.Data.DataColumn("Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku1)
            Me.columnKoseihi1 = New Global.System.Data.DataColumn("Koseihi1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseihi1)
            Me.columnKingaku2 = New Global.System.Data.DataColumn("Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2)
            Me.columnKoseihi2 = New Global.System.Data.DataColumn("Koseihi2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseihi2)
            Me.columnZenkiZogen2 = New Global.System.Data.DataColumn("ZenkiZogen2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZogen2)
            Me.columnHiritsu2 = New Global.System.Data.DataColumn("Hiritsu2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiritsu2)
            Me.columnKingaku3 = New Global.System.Data.DataColumn("Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku3)
            Me.columnKoseihi3 = New Global.System.Data.DataColumn("Koseihi3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseihi3)
            Me.columnZenkiZogen3 = New Global.System.Data.DataColumn("ZenkiZogen3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZogen3)
            Me.columnHiritsu3 = New Global.System.Data.DataColumn("Hiritsu3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiritsu3)
            Me.columnKingaku4 = New Global.System.Data.DataColumn("Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku4)
            Me.columnKoseihi4 = New Global.System.Data.DataColumn("Koseihi4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseihi4)
            Me.columnZenkiZogen4 = New Global.System.Data.DataColumn("ZenkiZogen4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZogen4)
            Me.columnHiritsu4 = New Global.System.Data.DataColumn("Hiritsu4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiritsu4)
            Me.columnKingaku5 = New Global.System.Data.DataColumn("Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku5)
            Me.columnKoseihi5 = New Global.System.Data.DataColumn("Koseihi5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseihi5)
            Me.columnZenkiZogen5 = New Global.System.Data.DataColumn("ZenkiZogen5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZogen5)
            Me.columnHiritsu5 = New Global.System.Data.DataColumn("Hiritsu5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiritsu5)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiGokiHikakuGenkaiRiekiMeisaiRow() As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
            Return CType(Me.NewRow,C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiGokiHikakuGenkaiRiekiMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChanged(Me, New C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChanging(Me, New C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiMeisaiRowDeleted(Me, New C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiMeisaiRowDeleting(Me, New C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiGokiHikakuGenkaiRiekiMeisaiRow(ByVal row As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiGokiHikakuGenkaiRiekiMeisaiData = New CZaiGokiHikakuGenkaiRiekiMeisaiData()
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
            attribute2.FixedValue = "C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable"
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
    Partial Public Class C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiGokiHikakuGenkaiRiekiMeisai As C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai = CType(Me.Table,C_ZaiGokiHikakuGenkaiRiekiMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'HyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'GyoRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.KamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Kingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseihi1() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koseihi1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Koseihi1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Kingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseihi2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koseihi2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Koseihi2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZogen2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiZogen2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'ZenkiZogen2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiritsu2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hiritsu2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Hiritsu2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Kingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseihi3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koseihi3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Koseihi3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZogen3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiZogen3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'ZenkiZogen3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiritsu3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hiritsu3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Hiritsu3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Kingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseihi4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koseihi4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Koseihi4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZogen4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiZogen4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'ZenkiZogen4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiritsu4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hiritsu4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Hiritsu4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Kingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseihi5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koseihi5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Koseihi5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZogen5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiZogen5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'ZenkiZogen5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiritsu5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hiritsu5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiMeisai' にある列 'Hiritsu5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.HyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku1Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihi1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihi1Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihi2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihi2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZogen2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZogen2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiritsu2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiritsu2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihi3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihi3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZogen3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZogen3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiritsu3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiritsu3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihi4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihi4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZogen4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZogen4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiritsu4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiritsu4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Kingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihi5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihi5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Koseihi5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZogen5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZogen5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.ZenkiZogen5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiritsu5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiritsu5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiMeisai.Hiritsu5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiGokiHikakuGenkaiRiekiMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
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
