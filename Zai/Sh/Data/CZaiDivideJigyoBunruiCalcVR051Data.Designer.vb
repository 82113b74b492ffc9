Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiDivideJigyoBunruiCalcVR051Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiDivideJigyoBunruiCalcVR051Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiDivideJigyoBunruiCalcVR051Data"
    
    Private tableC_ZaiDivideJigyoBunruiCalcVR051 As C_ZaiDivideJigyoBunruiCalcVR051DataTable
    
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
            If (Not (ds.Tables("C_ZaiDivideJigyoBunruiCalcVR051")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiDivideJigyoBunruiCalcVR051DataTable(ds.Tables("C_ZaiDivideJigyoBunruiCalcVR051")))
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
    Public ReadOnly Property C_ZaiDivideJigyoBunruiCalcVR051() As C_ZaiDivideJigyoBunruiCalcVR051DataTable
        Get
            Return Me.tableC_ZaiDivideJigyoBunruiCalcVR051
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
        Dim cln As CZaiDivideJigyoBunruiCalcVR051Data = CType(MyBase.Clone,CZaiDivideJigyoBunruiCalcVR051Data)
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
            If (Not (ds.Tables("C_ZaiDivideJigyoBunruiCalcVR051")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiDivideJigyoBunruiCalcVR051DataTable(ds.Tables("C_ZaiDivideJigyoBunruiCalcVR051")))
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
        Me.tableC_ZaiDivideJigyoBunruiCalcVR051 = CType(MyBase.Tables("C_ZaiDivideJigyoBunruiCalcVR051"),C_ZaiDivideJigyoBunruiCalcVR051DataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiDivideJigyoBunruiCalcVR051) Is Nothing) Then
                Me.tableC_ZaiDivideJigyoBunruiCalcVR051.InitVars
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
        Me.tableC_ZaiDivideJigyoBunruiCalcVR051 = New C_ZaiDivideJigyoBunruiCalcVR051DataTable()
        MyBase.Tables.Add(Me.tableC_ZaiDivideJigyoBunruiCalcVR051)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiDivideJigyoBunruiCalcVR051() As Boolean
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
        Dim ds As CZaiDivideJigyoBunruiCalcVR051Data = New CZaiDivideJigyoBunruiCalcVR051Data()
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
    Public Delegate Sub C_ZaiDivideJigyoBunruiCalcVR051RowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiDivideJigyoBunruiCalcVR051RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiDivideJigyoBunruiCalcVR051DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiDivideJigyoBunruiCalcVR051Row)
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_KazeiUriage1 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_KazeiUriage2 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_KazeiUriage3 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_KazeiUriage4 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_KazeiUriage5 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_KazeiUriage6 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_GokeiKazeiUriage As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_SonotaKazeiUriage As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_Shohizei1 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_Shohizei2 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_Shohizei3 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_Shohizei4 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_Shohizei5 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_Shohizei6 As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_GokeiShouhizei As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_SonotaShohizei As Global.System.Data.DataColumn
        
        Private columnJigyoBunrui_SonotaShohizei_Add As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiDivideJigyoBunruiCalcVR051"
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
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_KazeiUriage1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_KazeiUriage1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_KazeiUriage2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_KazeiUriage2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_KazeiUriage3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_KazeiUriage3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_KazeiUriage4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_KazeiUriage4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_KazeiUriage5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_KazeiUriage5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_KazeiUriage6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_KazeiUriage6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_GokeiKazeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_GokeiKazeiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_SonotaKazeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_SonotaKazeiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_Shohizei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_Shohizei1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_Shohizei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_Shohizei2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_Shohizei3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_Shohizei3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_Shohizei4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_Shohizei4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_Shohizei5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_Shohizei5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_Shohizei6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_Shohizei6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_GokeiShouhizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_GokeiShouhizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_SonotaShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_SonotaShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunrui_SonotaShohizei_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunrui_SonotaShohizei_Add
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiDivideJigyoBunruiCalcVR051Row
            Get
                Return CType(Me.Rows(index),C_ZaiDivideJigyoBunruiCalcVR051Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideJigyoBunruiCalcVR051RowChanging As C_ZaiDivideJigyoBunruiCalcVR051RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideJigyoBunruiCalcVR051RowChanged As C_ZaiDivideJigyoBunruiCalcVR051RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideJigyoBunruiCalcVR051RowDeleting As C_ZaiDivideJigyoBunruiCalcVR051RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideJigyoBunruiCalcVR051RowDeleted As C_ZaiDivideJigyoBunruiCalcVR051RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiDivideJigyoBunruiCalcVR051Row(ByVal row As C_ZaiDivideJigyoBunruiCalcVR051Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiDivideJigyoBunruiCalcVR051Row( _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal JigyoBunrui_KazeiUriage1 As Decimal,  _
                    ByVal JigyoBunrui_KazeiUriage2 As Decimal,  _
                    ByVal JigyoBunrui_KazeiUriage3 As Decimal,  _
                    ByVal JigyoBunrui_KazeiUriage4 As Decimal,  _
                    ByVal JigyoBunrui_KazeiUriage5 As Decimal,  _
                    ByVal JigyoBunrui_KazeiUriage6 As Decimal,  _
                    ByVal JigyoBunrui_GokeiKazeiUriage As Decimal,  _
                    ByVal JigyoBunrui_SonotaKazeiUriage As Decimal,  _
                    ByVal JigyoBunrui_Shohizei1 As Decimal,  _
                    ByVal JigyoBunrui_Shohizei2 As Decimal,  _
                    ByVal JigyoBunrui_Shohizei3 As Decimal,  _
                    ByVal JigyoBunrui_Shohizei4 As Decimal,  _
                    ByVal JigyoBunrui_Shohizei5 As Decimal,  _
                    ByVal JigyoBunrui_Shohizei6 As Decimal,  _
                    ByVal JigyoBunrui_GokeiShouhizei As Decimal,  _
                    ByVal JigyoBunrui_SonotaShohizei As Decimal,  _
                    ByVal JigyoBunrui_SonotaShohizei_Add As Decimal) As C_ZaiDivideJigyoBunruiCalcVR051Row
            Dim rowC_ZaiDivideJigyoBunruiCalcVR051Row As C_ZaiDivideJigyoBunruiCalcVR051Row = CType(Me.NewRow,C_ZaiDivideJigyoBunruiCalcVR051Row)
            Dim columnValuesArray() As Object = New Object() {ZeiritsuKbn, JigyoBunrui_KazeiUriage1, JigyoBunrui_KazeiUriage2, JigyoBunrui_KazeiUriage3, JigyoBunrui_KazeiUriage4, JigyoBunrui_KazeiUriage5, JigyoBunrui_KazeiUriage6, JigyoBunrui_GokeiKazeiUriage, JigyoBunrui_SonotaKazeiUriage, JigyoBunrui_Shohizei1, JigyoBunrui_Shohizei2, JigyoBunrui_Shohizei3, JigyoBunrui_Shohizei4, JigyoBunrui_Shohizei5, JigyoBunrui_Shohizei6, JigyoBunrui_GokeiShouhizei, JigyoBunrui_SonotaShohizei, JigyoBunrui_SonotaShohizei_Add}
            rowC_ZaiDivideJigyoBunruiCalcVR051Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiDivideJigyoBunruiCalcVR051Row)
            Return rowC_ZaiDivideJigyoBunruiCalcVR051Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByZeiritsuKbn(ByVal ZeiritsuKbn As String) As C_ZaiDivideJigyoBunruiCalcVR051Row
            Return CType(Me.Rows.Find(New Object() {ZeiritsuKbn}),C_ZaiDivideJigyoBunruiCalcVR051Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiDivideJigyoBunruiCalcVR051DataTable = CType(MyBase.Clone,C_ZaiDivideJigyoBunruiCalcVR051DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiDivideJigyoBunruiCalcVR051DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnJigyoBunrui_KazeiUriage1 = MyBase.Columns("JigyoBunrui_KazeiUriage1")
            Me.columnJigyoBunrui_KazeiUriage2 = MyBase.Columns("JigyoBunrui_KazeiUriage2")
            Me.columnJigyoBunrui_KazeiUriage3 = MyBase.Columns("JigyoBunrui_KazeiUriage3")
            Me.columnJigyoBunrui_KazeiUriage4 = MyBase.Columns("JigyoBunrui_KazeiUriage4")
            Me.columnJigyoBunrui_KazeiUriage5 = MyBase.Columns("JigyoBunrui_KazeiUriage5")
            Me.columnJigyoBunrui_KazeiUriage6 = MyBase.Columns("JigyoBunrui_KazeiUriage6")
            Me.columnJigyoBunrui_GokeiKazeiUriage = MyBase.Columns("JigyoBunrui_GokeiKazeiUriage")
            Me.columnJigyoBunrui_SonotaKazeiUriage = MyBase.Columns("JigyoBunrui_SonotaKazeiUriage")
            Me.columnJigyoBunrui_Shohizei1 = MyBase.Columns("JigyoBunrui_Shohizei1")
            Me.columnJigyoBunrui_Shohizei2 = MyBase.Columns("JigyoBunrui_Shohizei2")
            Me.columnJigyoBunrui_Shohizei3 = MyBase.Columns("JigyoBunrui_Shohizei3")
            Me.columnJigyoBunrui_Shohizei4 = MyBase.Columns("JigyoBunrui_Shohizei4")
            Me.columnJigyoBunrui_Shohizei5 = MyBase.Columns("JigyoBunrui_Shohizei5")
            Me.columnJigyoBunrui_Shohizei6 = MyBase.Columns("JigyoBunrui_Shohizei6")
            Me.columnJigyoBunrui_GokeiShouhizei = MyBase.Columns("JigyoBunrui_GokeiShouhizei")
            Me.columnJigyoBunrui_SonotaShohizei = MyBase.Columns("JigyoBunrui_SonotaShohizei")
            Me.columnJigyoBunrui_SonotaShohizei_Add = MyBase.Columns("JigyoBunrui_SonotaShohizei_Add")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnJigyoBunrui_KazeiUriage1 = New Global.System.Data.DataColumn("JigyoBunrui_KazeiUriage1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_KazeiUriage1)
            Me.columnJigyoBunrui_KazeiUriage2 = New Global.System.Data.DataColumn("JigyoBunrui_KazeiUriage2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_KazeiUriage2)
            Me.columnJigyoBunrui_KazeiUriage3 = New Global.System.Data.DataColumn("JigyoBunrui_KazeiUriage3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_KazeiUriage3)
            Me.columnJigyoBunrui_KazeiUriage4 = New Global.System.Data.DataColumn("JigyoBunrui_KazeiUriage4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_KazeiUriage4)
            Me.columnJigyoBunrui_KazeiUriage5 = New Global.System.Data.DataColumn("JigyoBunrui_KazeiUriage5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_KazeiUriage5)
            Me.columnJigyoBunrui_KazeiUriage6 = New Global.System.Data.DataColumn("JigyoBunrui_KazeiUriage6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_KazeiUriage6)
            Me.columnJigyoBunrui_GokeiKazeiUriage = New Global.System.Data.DataColumn("JigyoBunrui_GokeiKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_GokeiKazeiUriage)
            Me.columnJigyoBunrui_SonotaKazeiUriage = New Global.System.Data.DataColumn("JigyoBunrui_SonotaKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_SonotaKazeiUriage)
            Me.columnJigyoBunrui_Shohizei1 = New Global.System.Data.DataColumn("JigyoBunrui_Shohizei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_Shohizei1)
            Me.columnJigyoBunrui_Shohizei2 = New Global.System.Data.DataColumn("JigyoBunrui_Shohizei2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_Shohizei2)
            Me.columnJigyoBunrui_Shohizei3 = New Global.System.Data.DataColumn("JigyoBunrui_Shohizei3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_Shohizei3)
            Me.columnJigyoBunrui_Shohizei4 = New Global.System.Data.DataColumn("JigyoBunrui_Shohizei4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_Shohizei4)
            Me.columnJigyoBunrui_Shohizei5 = New Global.System.Data.DataColumn("JigyoBunrui_Shohizei5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_Shohizei5)
            Me.columnJigyoBunrui_Shohizei6 = New Global.System.Data.DataColumn("JigyoBunrui_Shohizei6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_Shohizei6)
            Me.columnJigyoBunrui_GokeiShouhizei = New Global.System.Data.DataColumn("JigyoBunrui_GokeiShouhizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_GokeiShouhizei)
            Me.columnJigyoBunrui_SonotaShohizei = New Global.System.Data.DataColumn("JigyoBunrui_SonotaShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_SonotaShohizei)
            Me.columnJigyoBunrui_SonotaShohizei_Add = New Global.System.Data.DataColumn("JigyoBunrui_SonotaShohizei_Add", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunrui_SonotaShohizei_Add)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnZeiritsuKbn}, true))
            Me.columnZeiritsuKbn.AllowDBNull = false
            Me.columnZeiritsuKbn.Unique = true
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiDivideJigyoBunruiCalcVR051Row() As C_ZaiDivideJigyoBunruiCalcVR051Row
            Return CType(Me.NewRow,C_ZaiDivideJigyoBunruiCalcVR051Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiDivideJigyoBunruiCalcVR051Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiDivideJigyoBunruiCalcVR051Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiDivideJigyoBunruiCalcVR051RowChanged(Me, New C_ZaiDivideJigyoBunruiCalcVR051RowChangeEvent(CType(e.Row,C_ZaiDivideJigyoBunruiCalcVR051Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiDivideJigyoBunruiCalcVR051RowChanging(Me, New C_ZaiDivideJigyoBunruiCalcVR051RowChangeEvent(CType(e.Row,C_ZaiDivideJigyoBunruiCalcVR051Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiDivideJigyoBunruiCalcVR051RowDeleted(Me, New C_ZaiDivideJigyoBunruiCalcVR051RowChangeEvent(CType(e.Row,C_ZaiDivideJigyoBunruiCalcVR051Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiDivideJigyoBunruiCalcVR051RowDeleting(Me, New C_ZaiDivideJigyoBunruiCalcVR051RowChangeEvent(CType(e.Row,C_ZaiDivideJigyoBunruiCalcVR051Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiDivideJigyoBunruiCalcVR051Row(ByVal row As C_ZaiDivideJigyoBunruiCalcVR051Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiDivideJigyoBunruiCalcVR051Data = New CZaiDivideJigyoBunruiCalcVR051Data()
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
            attribute2.FixedValue = "C_ZaiDivideJigyoBunruiCalcVR051DataTable"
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
    Public Class C_ZaiDivideJigyoBunruiCalcVR051Row
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiDivideJigyoBunruiCalcVR051 As C_ZaiDivideJigyoBunruiCalcVR051DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiDivideJigyoBunruiCalcVR051 = CType(Me.Table,C_ZaiDivideJigyoBunruiCalcVR051DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.ZeiritsuKbnColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_KazeiUriage1() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_KazeiUriage1() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_KazeiUriage1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_KazeiUriage2() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_KazeiUriage2() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_KazeiUriage2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_KazeiUriage3() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_KazeiUriage3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_KazeiUriage3' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_KazeiUriage4() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_KazeiUriage4() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_KazeiUriage4' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_KazeiUriage5() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_KazeiUriage5() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_KazeiUriage5' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_KazeiUriage6() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_KazeiUriage6() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_KazeiUriage6' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_GokeiKazeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_GokeiKazeiUriage() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiKazeiUriageColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_GokeiKazeiUriage' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_SonotaKazeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_SonotaKazeiUriage() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaKazeiUriageColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_SonotaKazeiUriage' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_Shohizei1() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_Shohizei1() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_Shohizei1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_Shohizei2() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_Shohizei2() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_Shohizei2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_Shohizei3() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_Shohizei3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_Shohizei3' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_Shohizei4() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_Shohizei4() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_Shohizei4' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_Shohizei5() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_Shohizei5() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_Shohizei5' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_Shohizei6() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_Shohizei6() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_Shohizei6' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_GokeiShouhizei() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiShouhizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiShouhizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_GokeiShouhizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiShouhizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_GokeiShouhizei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiShouhizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_SonotaShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_SonotaShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_SonotaShohizei' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunrui_SonotaShohizei_Add() As Object
            Get
                Return Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizei_AddColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizei_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunrui_SonotaShohizei_Add() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizei_AddColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideJigyoBunruiCalcVR051' にある列 'JigyoBunrui_SonotaShohizei_Add' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizei_AddColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_KazeiUriage1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_KazeiUriage1Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_KazeiUriage2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_KazeiUriage2Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_KazeiUriage3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_KazeiUriage3Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_KazeiUriage4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_KazeiUriage4Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_KazeiUriage5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_KazeiUriage5Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_KazeiUriage6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_KazeiUriage6Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_KazeiUriage6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_GokeiKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiKazeiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_GokeiKazeiUriageNull()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiKazeiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_SonotaKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaKazeiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_SonotaKazeiUriageNull()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaKazeiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_Shohizei1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_Shohizei1Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_Shohizei2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_Shohizei2Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_Shohizei3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_Shohizei3Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_Shohizei4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_Shohizei4Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_Shohizei5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_Shohizei5Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_Shohizei6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_Shohizei6Null()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_Shohizei6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_GokeiShouhizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiShouhizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_GokeiShouhizeiNull()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_GokeiShouhizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_SonotaShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_SonotaShohizeiNull()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunrui_SonotaShohizei_AddNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizei_AddColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunrui_SonotaShohizei_AddNull()
            Me(Me.tableC_ZaiDivideJigyoBunruiCalcVR051.JigyoBunrui_SonotaShohizei_AddColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiDivideJigyoBunruiCalcVR051RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiDivideJigyoBunruiCalcVR051Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiDivideJigyoBunruiCalcVR051Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiDivideJigyoBunruiCalcVR051Row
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
