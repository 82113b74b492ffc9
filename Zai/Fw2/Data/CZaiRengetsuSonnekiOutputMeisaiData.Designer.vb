'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiRengetsuSonnekiOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiRengetsuSonnekiOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiRengetsuSonnekiOutputMeisaiData"
    
    Private tableC_ZaiRengetsuSonnekiOutputMeisai As C_ZaiRengetsuSonnekiOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiRengetsuSonnekiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiRengetsuSonnekiOutputMeisaiDataTable(ds.Tables("C_ZaiRengetsuSonnekiOutputMeisai")))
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
    Public ReadOnly Property C_ZaiRengetsuSonnekiOutputMeisai() As C_ZaiRengetsuSonnekiOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiRengetsuSonnekiOutputMeisai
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
        Dim cln As CZaiRengetsuSonnekiOutputMeisaiData = CType(MyBase.Clone,CZaiRengetsuSonnekiOutputMeisaiData)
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
            If (Not (ds.Tables("C_ZaiRengetsuSonnekiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiRengetsuSonnekiOutputMeisaiDataTable(ds.Tables("C_ZaiRengetsuSonnekiOutputMeisai")))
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
        Me.tableC_ZaiRengetsuSonnekiOutputMeisai = CType(MyBase.Tables("C_ZaiRengetsuSonnekiOutputMeisai"),C_ZaiRengetsuSonnekiOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiRengetsuSonnekiOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiRengetsuSonnekiOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = Me.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiRengetsuSonnekiOutputMeisai = New C_ZaiRengetsuSonnekiOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiRengetsuSonnekiOutputMeisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiRengetsuSonnekiOutputMeisai() As Boolean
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
        Dim ds As CZaiRengetsuSonnekiOutputMeisaiData = New CZaiRengetsuSonnekiOutputMeisaiData()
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
    Public Delegate Sub C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiRengetsuSonnekiOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiRengetsuSonnekiOutputMeisaiRow)
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnOutputKbn As Global.System.Data.DataColumn
        
        Private columnKamokuNameLeftKakko As Global.System.Data.DataColumn
        
        Private columnKamokuVarLine As Global.System.Data.DataColumn
        
        Private columnKamokuHorLine As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnGokeiHorLine As Global.System.Data.DataColumn
        
        Private columnGokeiName As Global.System.Data.DataColumn
        
        Private columnKamokuNameRightKakko As Global.System.Data.DataColumn
        
        Private columnZenzenkiHeikin As Global.System.Data.DataColumn
        
        Private columnZenkiHeikin As Global.System.Data.DataColumn
        
        Private columnTokiHeikin As Global.System.Data.DataColumn
        
        Private columnKingaku1 As Global.System.Data.DataColumn
        
        Private columnKingaku2 As Global.System.Data.DataColumn
        
        Private columnKingaku3 As Global.System.Data.DataColumn
        
        Private columnKingaku4 As Global.System.Data.DataColumn
        
        Private columnKingaku5 As Global.System.Data.DataColumn
        
        Private columnKingaku6 As Global.System.Data.DataColumn
        
        Private columnKingaku7 As Global.System.Data.DataColumn
        
        Private columnKingaku8 As Global.System.Data.DataColumn
        
        Private columnKingaku9 As Global.System.Data.DataColumn
        
        Private columnKingaku10 As Global.System.Data.DataColumn
        
        Private columnKingaku11 As Global.System.Data.DataColumn
        
        Private columnKingaku12 As Global.System.Data.DataColumn
        
        Private columnKingaku13 As Global.System.Data.DataColumn
        
        Private columnRuikei As Global.System.Data.DataColumn
        
        Private columnKoseihi As Global.System.Data.DataColumn
        
        Private columnZennenRuikei As Global.System.Data.DataColumn
        
        Private columnZennenKoseihi As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi1 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi2 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi3 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi4 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi5 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi6 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi7 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi8 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi9 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi10 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi11 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi12 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihi13 As Global.System.Data.DataColumn
        
        Private columnZenkiTaihiRuikei As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        Private columnAmikakeKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiRengetsuSonnekiOutputMeisai"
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
        Public ReadOnly Property OutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNameLeftKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNameLeftKakko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuVarLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuVarLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuHorLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuHorLine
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
        Public ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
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
        Public ReadOnly Property GokeiHorLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiHorLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNameRightKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNameRightKakko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiHeikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiHeikin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiHeikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiHeikin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiHeikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHeikin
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
        Public ReadOnly Property Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku2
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
        Public ReadOnly Property Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku4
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
        Public ReadOnly Property Kingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZennenRuikeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenRuikei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZennenKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihi13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihi13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTaihiRuikeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTaihiRuikei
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmikakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmikakeKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiRengetsuSonnekiOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiRengetsuSonnekiOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputMeisaiRowChanging As C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputMeisaiRowChanged As C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputMeisaiRowDeleting As C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekiOutputMeisaiRowDeleted As C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiRengetsuSonnekiOutputMeisaiRow(ByVal row As C_ZaiRengetsuSonnekiOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiRengetsuSonnekiOutputMeisaiRow( _
                    ByVal HyoKbn As Integer,  _
                    ByVal GyoRenban As Integer,  _
                    ByVal GyoKbn As Integer,  _
                    ByVal OutputKbn As Integer,  _
                    ByVal KamokuNameLeftKakko As String,  _
                    ByVal KamokuVarLine As Integer,  _
                    ByVal KamokuHorLine As Integer,  _
                    ByVal KamokuName As String,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal KamokuCode As String,  _
                    ByVal GokeiHorLine As Integer,  _
                    ByVal GokeiName As String,  _
                    ByVal KamokuNameRightKakko As String,  _
                    ByVal ZenzenkiHeikin As Decimal,  _
                    ByVal ZenkiHeikin As Decimal,  _
                    ByVal TokiHeikin As Decimal,  _
                    ByVal Kingaku1 As Decimal,  _
                    ByVal Kingaku2 As Decimal,  _
                    ByVal Kingaku3 As Decimal,  _
                    ByVal Kingaku4 As Decimal,  _
                    ByVal Kingaku5 As Decimal,  _
                    ByVal Kingaku6 As Decimal,  _
                    ByVal Kingaku7 As Decimal,  _
                    ByVal Kingaku8 As Decimal,  _
                    ByVal Kingaku9 As Decimal,  _
                    ByVal Kingaku10 As Decimal,  _
                    ByVal Kingaku11 As Decimal,  _
                    ByVal Kingaku12 As Decimal,  _
                    ByVal Kingaku13 As Decimal,  _
                    ByVal Ruikei As Decimal,  _
                    ByVal Koseihi As Decimal,  _
                    ByVal ZennenRuikei As Decimal,  _
                    ByVal ZennenKoseihi As Decimal,  _
                    ByVal ZenkiTaihi1 As Decimal,  _
                    ByVal ZenkiTaihi2 As Decimal,  _
                    ByVal ZenkiTaihi3 As Decimal,  _
                    ByVal ZenkiTaihi4 As Decimal,  _
                    ByVal ZenkiTaihi5 As Decimal,  _
                    ByVal ZenkiTaihi6 As Decimal,  _
                    ByVal ZenkiTaihi7 As Decimal,  _
                    ByVal ZenkiTaihi8 As Decimal,  _
                    ByVal ZenkiTaihi9 As Decimal,  _
                    ByVal ZenkiTaihi10 As Decimal,  _
                    ByVal ZenkiTaihi11 As Decimal,  _
                    ByVal ZenkiTaihi12 As Decimal,  _
                    ByVal ZenkiTaihi13 As Decimal,  _
                    ByVal ZenkiTaihiRuikei As Decimal,  _
                    ByVal KasenKbn As Integer,  _
                    ByVal AmikakeKbn As Integer) As C_ZaiRengetsuSonnekiOutputMeisaiRow
            Dim rowC_ZaiRengetsuSonnekiOutputMeisaiRow As C_ZaiRengetsuSonnekiOutputMeisaiRow = CType(Me.NewRow,C_ZaiRengetsuSonnekiOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {HyoKbn, GyoRenban, GyoKbn, OutputKbn, KamokuNameLeftKakko, KamokuVarLine, KamokuHorLine, KamokuName, KamokuNaibuID, KamokuCode, GokeiHorLine, GokeiName, KamokuNameRightKakko, ZenzenkiHeikin, ZenkiHeikin, TokiHeikin, Kingaku1, Kingaku2, Kingaku3, Kingaku4, Kingaku5, Kingaku6, Kingaku7, Kingaku8, Kingaku9, Kingaku10, Kingaku11, Kingaku12, Kingaku13, Ruikei, Koseihi, ZennenRuikei, ZennenKoseihi, ZenkiTaihi1, ZenkiTaihi2, ZenkiTaihi3, ZenkiTaihi4, ZenkiTaihi5, ZenkiTaihi6, ZenkiTaihi7, ZenkiTaihi8, ZenkiTaihi9, ZenkiTaihi10, ZenkiTaihi11, ZenkiTaihi12, ZenkiTaihi13, ZenkiTaihiRuikei, KasenKbn, AmikakeKbn}
            rowC_ZaiRengetsuSonnekiOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiRengetsuSonnekiOutputMeisaiRow)
            Return rowC_ZaiRengetsuSonnekiOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiRengetsuSonnekiOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiRengetsuSonnekiOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiRengetsuSonnekiOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnOutputKbn = MyBase.Columns("OutputKbn")
            Me.columnKamokuNameLeftKakko = MyBase.Columns("KamokuNameLeftKakko")
            Me.columnKamokuVarLine = MyBase.Columns("KamokuVarLine")
            Me.columnKamokuHorLine = MyBase.Columns("KamokuHorLine")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnGokeiHorLine = MyBase.Columns("GokeiHorLine")
            Me.columnGokeiName = MyBase.Columns("GokeiName")
            Me.columnKamokuNameRightKakko = MyBase.Columns("KamokuNameRightKakko")
            Me.columnZenzenkiHeikin = MyBase.Columns("ZenzenkiHeikin")
            Me.columnZenkiHeikin = MyBase.Columns("ZenkiHeikin")
            Me.columnTokiHeikin = MyBase.Columns("TokiHeikin")
            Me.columnKingaku1 = MyBase.Columns("Kingaku1")
            Me.columnKingaku2 = MyBase.Columns("Kingaku2")
            Me.columnKingaku3 = MyBase.Columns("Kingaku3")
            Me.columnKingaku4 = MyBase.Columns("Kingaku4")
            Me.columnKingaku5 = MyBase.Columns("Kingaku5")
            Me.columnKingaku6 = MyBase.Columns("Kingaku6")
            Me.columnKingaku7 = MyBase.Columns("Kingaku7")
            Me.columnKingaku8 = MyBase.Columns("Kingaku8")
            Me.columnKingaku9 = MyBase.Columns("Kingaku9")
            Me.columnKingaku10 = MyBase.Columns("Kingaku10")
            Me.columnKingaku11 = MyBase.Columns("Kingaku11")
            Me.columnKingaku12 = MyBase.Columns("Kingaku12")
            Me.columnKingaku13 = MyBase.Columns("Kingaku13")
            Me.columnRuikei = MyBase.Columns("Ruikei")
            Me.columnKoseihi = MyBase.Columns("Koseihi")
            Me.columnZennenRuikei = MyBase.Columns("ZennenRuikei")
            Me.columnZennenKoseihi = MyBase.Columns("ZennenKoseihi")
            Me.columnZenkiTaihi1 = MyBase.Columns("ZenkiTaihi1")
            Me.columnZenkiTaihi2 = MyBase.Columns("ZenkiTaihi2")
            Me.columnZenkiTaihi3 = MyBase.Columns("ZenkiTaihi3")
            Me.columnZenkiTaihi4 = MyBase.Columns("ZenkiTaihi4")
            Me.columnZenkiTaihi5 = MyBase.Columns("ZenkiTaihi5")
            Me.columnZenkiTaihi6 = MyBase.Columns("ZenkiTaihi6")
            Me.columnZenkiTaihi7 = MyBase.Columns("ZenkiTaihi7")
            Me.columnZenkiTaihi8 = MyBase.Columns("ZenkiTaihi8")
            Me.columnZenkiTaihi9 = MyBase.Columns("ZenkiTaihi9")
            Me.columnZenkiTaihi10 = MyBase.Columns("ZenkiTaihi10")
            Me.columnZenkiTaihi11 = MyBase.Columns("ZenkiTaihi11")
            Me.columnZenkiTaihi12 = MyBase.Columns("ZenkiTaihi12")
            Me.columnZenkiTaihi13 = MyBase.Columns("ZenkiTaihi13")
            Me.columnZenkiTaihiRuikei = MyBase.Columns("ZenkiTaihiRuikei")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
            Me.columnAmikakeKbn = MyBase.Columns("AmikakeKbn")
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
            Me.columnOutputKbn = New Global.System.Data.DataColumn("OutputKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputKbn)
            Me.columnKamokuNameLeftKakko = New Global.System.Data.DataColumn("KamokuNameLeftKakko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNameLeftKakko)
            Me.columnKamokuVarLine = New Global.System.Data.DataColumn("KamokuVarLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuVarLine)
            Me.columnKamokuHorLine = New Global.System.Data.DataColumn("KamokuHorLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHorLine)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnGokeiHorLine = New Global.System.Data.DataColumn("GokeiHorLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHorLine)
            Me.columnGokeiName = New Global.System.Data.DataColumn("GokeiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiName)
            Me.columnKamokuNameRightKakko = New Global.System.Data.DataColumn("KamokuNameRightKakko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNameRightKakko)
            Me.columnZenzenkiHeikin = New Global.System.Data.DataColumn("ZenzenkiHeikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiHeikin)
            Me.columnZenkiHeikin = New Global.System.Data.DataColumn("ZenkiHeikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiHeikin)
            Me.columnTokiHeikin = New Global.System.Data.DataColumn("TokiHeikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiHeikin)
            Me.columnKingaku1 = New Global.System.Data.DataColumn("Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku1)
            Me.columnKingaku2 = New Global.System.Data.DataColumn("Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2)
            Me.columnKingaku3 = New Global.System.Data.DataColumn("Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku3)
            Me.columnKingaku4 = New Global.System.Data.DataColumn("Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku4)
            Me.columnKingaku5 = New Global.System.Data.DataColumn("Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku5)
            Me.columnKingaku6 = New Global.System.Data.DataColumn("Kingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku6)
            Me.columnKingaku7 = New Global.System.Data.DataColumn("Kingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku7)
            Me.columnKingaku8 = New Global.System.Data.DataColumn("Kingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku8)
            Me.columnKingaku9 = New Global.System.Data.DataColumn("Kingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku9)
            Me.columnKingaku10 = New Global.System.Data.DataColumn("Kingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku10)
            Me.columnKingaku11 = New Global.System.Data.DataColumn("Kingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku11)
            Me.columnKingaku12 = New Global.System.Data.DataColumn("Kingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku12)
            Me.columnKingaku13 = New Global.System.Data.DataColumn("Kingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku13)
            Me.columnRuikei = New Global.System.Data.DataColumn("Ruikei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikei)
            Me.columnKoseihi = New Global.System.Data.DataColumn("Koseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseihi)
            Me.columnZennenRuikei = New Global.System.Data.DataColumn("ZennenRuikei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenRuikei)
            Me.columnZennenKoseihi = New Global.System.Data.DataColumn("ZennenKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenKoseihi)
            Me.columnZenkiTaihi1 = New Global.System.Data.DataColumn("ZenkiTaihi1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi1)
            Me.columnZenkiTaihi2 = New Global.System.Data.DataColumn("ZenkiTaihi2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi2)
            Me.columnZenkiTaihi3 = New Global.System.Data.DataColumn("ZenkiTaihi3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi3)
            Me.columnZenkiTaihi4 = New Global.System.Data.DataColumn("ZenkiTaihi4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi4)
            Me.columnZenkiTaihi5 = New Global.System.Data.DataColumn("ZenkiTaihi5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi5)
            Me.columnZenkiTaihi6 = New Global.System.Data.DataColumn("ZenkiTaihi6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi6)
            Me.columnZenkiTaihi7 = New Global.System.Data.DataColumn("ZenkiTaihi7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi7)
            Me.columnZenkiTaihi8 = New Global.System.Data.DataColumn("ZenkiTaihi8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi8)
            Me.columnZenkiTaihi9 = New Global.System.Data.DataColumn("ZenkiTaihi9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi9)
            Me.columnZenkiTaihi10 = New Global.System.Data.DataColumn("ZenkiTaihi10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi10)
            Me.columnZenkiTaihi11 = New Global.System.Data.DataColumn("ZenkiTaihi11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi11)
            Me.columnZenkiTaihi12 = New Global.System.Data.DataColumn("ZenkiTaihi12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi12)
            Me.columnZenkiTaihi13 = New Global.System.Data.DataColumn("ZenkiTaihi13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihi13)
            Me.columnZenkiTaihiRuikei = New Global.System.Data.DataColumn("ZenkiTaihiRuikei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTaihiRuikei)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
            Me.columnAmikakeKbn = New Global.System.Data.DataColumn("AmikakeKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmikakeKbn)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiRengetsuSonnekiOutputMeisaiRow() As C_ZaiRengetsuSonnekiOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiRengetsuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiRengetsuSonnekiOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiRengetsuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiRengetsuSonnekiOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiRengetsuSonnekiOutputMeisaiRowChanged(Me, New C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiRengetsuSonnekiOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiRengetsuSonnekiOutputMeisaiRowChanging(Me, New C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiRengetsuSonnekiOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiRengetsuSonnekiOutputMeisaiRowDeleted(Me, New C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiRengetsuSonnekiOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiRengetsuSonnekiOutputMeisaiRowDeleting(Me, New C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiRengetsuSonnekiOutputMeisaiRow(ByVal row As C_ZaiRengetsuSonnekiOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiRengetsuSonnekiOutputMeisaiData = New CZaiRengetsuSonnekiOutputMeisaiData()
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
            attribute2.FixedValue = "C_ZaiRengetsuSonnekiOutputMeisaiDataTable"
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
    Public Class C_ZaiRengetsuSonnekiOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiRengetsuSonnekiOutputMeisai As C_ZaiRengetsuSonnekiOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiRengetsuSonnekiOutputMeisai = CType(Me.Table,C_ZaiRengetsuSonnekiOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.HyoKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'HyoKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoRenbanColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'GyoRenban' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'GyoKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.OutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKbn() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.OutputKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'OutputKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNameLeftKakko() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameLeftKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameLeftKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNameLeftKakko() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameLeftKakkoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuNameLeftK"& _ 
                            "akko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameLeftKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuVarLine() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuVarLineColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuVarLineColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuVarLine() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuVarLineColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuVarLine' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuVarLineColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHorLine() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuHorLineColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuHorLineColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHorLine() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuHorLineColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuHorLine' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuHorLineColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuNaibuID' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuCode' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHorLine() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiHorLineColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiHorLineColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHorLine() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiHorLineColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'GokeiHorLine' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiHorLineColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiName() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiName() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'GokeiName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNameRightKakko() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameRightKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameRightKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNameRightKakko() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameRightKakkoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KamokuNameRightK"& _ 
                            "akko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameRightKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiHeikin() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenzenkiHeikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenzenkiHeikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiHeikin() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenzenkiHeikinColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenzenkiHeikin' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenzenkiHeikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiHeikin() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiHeikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiHeikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiHeikin() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiHeikinColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiHeikin' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiHeikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHeikin() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.TokiHeikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.TokiHeikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHeikin() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.TokiHeikinColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'TokiHeikin' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.TokiHeikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku1() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku1' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku2() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku3() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku3' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku4() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku4' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku5() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku5' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku6' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku7' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku8' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku9' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku10' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku11() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku11Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku11' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku12() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku12Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku12' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku13() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku13() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku13Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Kingaku13' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.RuikeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.RuikeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Ruikei() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.RuikeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Ruikei' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.RuikeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KoseihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KoseihiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koseihi() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KoseihiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'Koseihi' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KoseihiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenRuikeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenRuikeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenRuikei() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenRuikeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZennenRuikei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenRuikeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenKoseihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenKoseihiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenKoseihi() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenKoseihiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZennenKoseihi' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenKoseihiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi1() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi1' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi2() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi2' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi3() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi3' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi4() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi4' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi5() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi5' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi6' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi7' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi8' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi9' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi10() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi10' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi11() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi11() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi11Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi11' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi12() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi12() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi12Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi12' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihi13() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihi13() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi13Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihi13' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTaihiRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihiRuikeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihiRuikeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTaihiRuikei() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihiRuikeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'ZenkiTaihiRuikei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihiRuikeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KasenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasenKbn() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KasenKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'KasenKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAmikakeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.AmikakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.AmikakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AmikakeKbn() As Integer
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.AmikakeKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputMeisai' にある列 'AmikakeKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.AmikakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.HyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.OutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.OutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameLeftKakkoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameLeftKakkoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameLeftKakkoNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameLeftKakkoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuVarLineNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuVarLineColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuVarLineNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuVarLineColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHorLineNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuHorLineColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHorLineNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuHorLineColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHorLineNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiHorLineColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHorLineNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiHorLineColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiNameNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.GokeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameRightKakkoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameRightKakkoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameRightKakkoNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KamokuNameRightKakkoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiHeikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenzenkiHeikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiHeikinNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenzenkiHeikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiHeikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiHeikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiHeikinNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiHeikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiHeikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.TokiHeikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiHeikinNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.TokiHeikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku1Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku2Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku3Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku4Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku5Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku6Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku7Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku8Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku9Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku10Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku11Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku12Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingaku13Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.Kingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.RuikeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.RuikeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KoseihiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihiNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KoseihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZennenRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenRuikeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZennenRuikeiNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenRuikeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZennenKoseihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenKoseihiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZennenKoseihiNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZennenKoseihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi1Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi2Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi3Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi4Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi5Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi6Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi7Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi8Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi9Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi10Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi11Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi12Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihi13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihi13Null()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihi13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiTaihiRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihiRuikeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiTaihiRuikeiNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.ZenkiTaihiRuikeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KasenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.KasenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmikakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.AmikakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmikakeKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekiOutputMeisai.AmikakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiRengetsuSonnekiOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiRengetsuSonnekiOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiRengetsuSonnekiOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiRengetsuSonnekiOutputMeisaiRow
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
