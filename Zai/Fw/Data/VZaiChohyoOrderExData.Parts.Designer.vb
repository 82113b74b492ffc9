'------------------------------------------------------------------------------
' Typed DataSet VZaiChohyoOrderExData, written from the tables and columns its callers use: the members that its pieces VZaiChohyoOrderExData.*vb leave out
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
 Global.System.Xml.Serialization.XmlRootAttribute("VZaiChohyoOrderExData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VZaiChohyoOrderExData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "VZaiChohyoOrderExData"
    
    Private tableV_ZaiChohyoOrderEx As V_ZaiChohyoOrderExDataTable
    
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
            If (Not (ds.Tables("V_ZaiChohyoOrderEx")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZaiChohyoOrderExDataTable(ds.Tables("V_ZaiChohyoOrderEx")))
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
    Public ReadOnly Property V_ZaiChohyoOrderEx() As V_ZaiChohyoOrderExDataTable
        Get
            Return Me.tableV_ZaiChohyoOrderEx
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
        Dim cln As VZaiChohyoOrderExData = CType(MyBase.Clone,VZaiChohyoOrderExData)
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
            If (Not (ds.Tables("V_ZaiChohyoOrderEx")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZaiChohyoOrderExDataTable(ds.Tables("V_ZaiChohyoOrderEx")))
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
        Me.tableV_ZaiChohyoOrderEx = CType(MyBase.Tables("V_ZaiChohyoOrderEx"),V_ZaiChohyoOrderExDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZaiChohyoOrderEx) Is Nothing) Then
                Me.tableV_ZaiChohyoOrderEx.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "VZaiChohyoOrderExData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_ZaiChohyoOrderEx = New V_ZaiChohyoOrderExDataTable()
        MyBase.Tables.Add(Me.tableV_ZaiChohyoOrderEx)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeV_ZaiChohyoOrderEx() As Boolean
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
        Dim ds As VZaiChohyoOrderExData = New VZaiChohyoOrderExData()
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
    Public Delegate Sub V_ZaiChohyoOrderExRowChangeEventHandler(ByVal sender As Object, ByVal e As V_ZaiChohyoOrderExRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V_ZaiChohyoOrderExDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiChohyoOrderExRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnChohyoNumber As Global.System.Data.DataColumn
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnUchiwakeNumber As Global.System.Data.DataColumn
        
        Private columnNameKbn As Global.System.Data.DataColumn
        
        Private columnShiteiNameH As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameH As Global.System.Data.DataColumn
        
        Private columnShiteiNameP As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameP As Global.System.Data.DataColumn
        
        Private columnShiteiNameM As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameM As Global.System.Data.DataColumn
        
        Private columnSeifuKbn As Global.System.Data.DataColumn
        
        Private columnNameKakkoKbn As Global.System.Data.DataColumn
        
        Private columnKingakuKakkoKbn As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        Private columnHasseiHyogenKbn As Global.System.Data.DataColumn
        
        Private columnZeroOutputKbn As Global.System.Data.DataColumn
        
        Private columnCodeOutputKbn As Global.System.Data.DataColumn
        
        Private columnKingakuOutputKbn As Global.System.Data.DataColumn
        
        Private columnHaichiKbn As Global.System.Data.DataColumn
        
        Private columnTokushuLineKbn As Global.System.Data.DataColumn
        
        Private columnTitleNumberingKbn As Global.System.Data.DataColumn
        
        Private columnNameOutPutPos As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnInyoKamokuKbn As Global.System.Data.DataColumn
        
        Private columnInyoKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnUchiwakeHyodai As Global.System.Data.DataColumn
        
        Private columnOutputKbn As Global.System.Data.DataColumn
        
        Private columnKamokuShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnKamokuHyojiName As Global.System.Data.DataColumn
        
        Private columnKamokuFurigana As Global.System.Data.DataColumn
        
        Private columnKamokuKubunHenkoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuYosoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnKamokuBSPLKbn As Global.System.Data.DataColumn
        
        Private columnKamokuTotalHyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuTotalGyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuTotalLevelKbn As Global.System.Data.DataColumn
        
        Private columnKamokuTotalSeifuKbn As Global.System.Data.DataColumn
        
        Private columnKamokuShukeisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuProjectShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKamokuZeirituKbn As Global.System.Data.DataColumn
        
        Private columnKamokuZeiritsuHenkoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuInputKbn As Global.System.Data.DataColumn
        
        Private columnKamokuSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKamokuGokeiTenkiKbn As Global.System.Data.DataColumn
        
        Private columnKamokuHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuSpaceHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuHojoNameTenkiKbn As Global.System.Data.DataColumn
        
        Private columnKamokuGuideDispKbn As Global.System.Data.DataColumn
        
        Private columnKamokuShuyoChangeKbn As Global.System.Data.DataColumn
        
        Private columnGokeiShiyoKbn As Global.System.Data.DataColumn
        
        Private columnGokeiCode As Global.System.Data.DataColumn
        
        Private columnGokeiCodeChar As Global.System.Data.DataColumn
        
        Private columnGokeiName As Global.System.Data.DataColumn
        
        Private columnGokeiHyojiName As Global.System.Data.DataColumn
        
        Private columnGokeiYosoKbn As Global.System.Data.DataColumn
        
        Private columnGokeiKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnGokeiBSPLKbn As Global.System.Data.DataColumn
        
        Private columnGokeiHyoKbn As Global.System.Data.DataColumn
        
        Private columnGokeiGyoKbn As Global.System.Data.DataColumn
        
        Private columnGokeiLevelKbn As Global.System.Data.DataColumn
        
        Private columnGokeiSeifuKbn As Global.System.Data.DataColumn
        
        Private columnGokeiShukeisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnGokeiBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnGokeiProjectShiyoKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_ZaiChohyoOrderEx"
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
        Public ReadOnly Property ChohyoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNumber
            End Get
        End Property
        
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
        Public ReadOnly Property UchiwakeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUchiwakeNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiNameHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiNameH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiHyojiNameHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiHyojiNameH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiNamePColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiNameP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiHyojiNamePColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiHyojiNameP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiNameMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiNameM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiHyojiNameMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiHyojiNameM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameKakkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameKakkoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuKakkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuKakkoKbn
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
        Public ReadOnly Property HasseiHyogenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiHyogenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeroOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeroOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaichiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaichiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokushuLineKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokushuLineKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleNumberingKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleNumberingKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameOutPutPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOutPutPos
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
        Public ReadOnly Property InyoKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InyoKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UchiwakeHyodaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUchiwakeHyodai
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
        Public ReadOnly Property KamokuShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuShiyoKbn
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
        Public ReadOnly Property KamokuCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCodeChar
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
        Public ReadOnly Property KamokuHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKubunHenkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKubunHenkoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuYosoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuYosoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuBSPLKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuBSPLKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuTotalHyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuTotalHyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuTotalGyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuTotalGyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuTotalLevelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuTotalLevelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuTotalSeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuTotalSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuShukeisakiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuShukeisakiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuBumonShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuBumonShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuProjectShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuProjectShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuZeirituKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuZeirituKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuZeiritsuHenkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuZeiritsuHenkoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuGokeiTenkiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuGokeiTenkiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuHojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuSpaceHojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuSpaceHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuHojoNameTenkiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuHojoNameTenkiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuGuideDispKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuGuideDispKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuShuyoChangeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuShuyoChangeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiCodeChar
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
        Public ReadOnly Property GokeiHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiYosoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiYosoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiBSPLKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiBSPLKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiHyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiHyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiGyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiGyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiLevelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiLevelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiSeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiShukeisakiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiShukeisakiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiBumonShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiBumonShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiProjectShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiProjectShiyoKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_ZaiChohyoOrderExRow
            Get
                Return CType(Me.Rows(index),V_ZaiChohyoOrderExRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiChohyoOrderExRowChanging As V_ZaiChohyoOrderExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiChohyoOrderExRowChanged As V_ZaiChohyoOrderExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiChohyoOrderExRowDeleting As V_ZaiChohyoOrderExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiChohyoOrderExRowDeleted As V_ZaiChohyoOrderExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZaiChohyoOrderExRow(ByVal row As V_ZaiChohyoOrderExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZaiChohyoOrderExRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, ByVal UchiwakeNumber As Integer, ByVal NameKbn As String, ByVal ShiteiNameH As String, ByVal ShiteiHyojiNameH As String, ByVal ShiteiNameP As String, ByVal ShiteiHyojiNameP As String, ByVal ShiteiNameM As String, ByVal ShiteiHyojiNameM As String, ByVal SeifuKbn As String, ByVal NameKakkoKbn As String, ByVal KingakuKakkoKbn As String, ByVal KasenKbn As String, ByVal HasseiHyogenKbn As String, ByVal ZeroOutputKbn As String, ByVal CodeOutputKbn As String, ByVal KingakuOutputKbn As Boolean, ByVal HaichiKbn As String, ByVal TokushuLineKbn As Integer, ByVal TitleNumberingKbn As Integer, ByVal NameOutPutPos As Integer, ByVal GyoKbn As String, ByVal InyoKamokuKbn As String, ByVal InyoKamokuNaibuID As Integer, ByVal UchiwakeHyodai As String, ByVal OutputKbn As String, ByVal KamokuShiyoKbn As String, ByVal KamokuCode As Integer, ByVal KamokuCodeChar As String, ByVal KamokuName As String, ByVal KamokuHyojiName As String, ByVal KamokuFurigana As String, ByVal KamokuKubunHenkoKbn As Boolean, ByVal KamokuYosoKbn As String, ByVal KamokuKariKashiKbn As String, ByVal KamokuBSPLKbn As String, ByVal KamokuTotalHyoKbn As String, ByVal KamokuTotalGyoKbn As Integer, ByVal KamokuTotalLevelKbn As Integer, ByVal KamokuTotalSeifuKbn As String, ByVal KamokuShukeisakiNaibuID As Integer, ByVal KamokuBumonShiyoKbn As Boolean, ByVal KamokuProjectShiyoKbn As Boolean, ByVal KamokuKazeiKbn As Integer, ByVal KamokuZeirituKbn As String, ByVal KamokuZeiritsuHenkoKbn As String, ByVal KamokuInputKbn As String, ByVal KamokuSeikyuKbn As String, ByVal KamokuGokeiTenkiKbn As Boolean, ByVal KamokuHojoShiyoKbn As Boolean, ByVal KamokuSpaceHojoShiyoKbn As Boolean, ByVal KamokuHojoNameTenkiKbn As Boolean, ByVal KamokuGuideDispKbn As String, ByVal KamokuShuyoChangeKbn As Boolean, ByVal GokeiShiyoKbn As String, ByVal GokeiCode As Integer, ByVal GokeiCodeChar As String, ByVal GokeiName As String, ByVal GokeiHyojiName As String, ByVal GokeiYosoKbn As String, ByVal GokeiKariKashiKbn As String, ByVal GokeiBSPLKbn As String, ByVal GokeiHyoKbn As String, ByVal GokeiGyoKbn As Integer, ByVal GokeiLevelKbn As Integer, ByVal GokeiSeifuKbn As String, ByVal GokeiShukeisakiNaibuID As Integer, ByVal GokeiBumonShiyoKbn As Boolean, ByVal GokeiProjectShiyoKbn As Boolean) As V_ZaiChohyoOrderExRow
            Dim rowV_ZaiChohyoOrderExRow As V_ZaiChohyoOrderExRow = CType(Me.NewRow,V_ZaiChohyoOrderExRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode, KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn, KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn, KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuBumonShiyoKbn, KamokuProjectShiyoKbn, KamokuKazeiKbn, KamokuZeirituKbn, KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn, KamokuSpaceHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn, GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn, GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID, GokeiBumonShiyoKbn, GokeiProjectShiyoKbn}
            rowV_ZaiChohyoOrderExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZaiChohyoOrderExRow)
            Return rowV_ZaiChohyoOrderExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZaiChohyoOrderExDataTable = CType(MyBase.Clone,V_ZaiChohyoOrderExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZaiChohyoOrderExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnChohyoNumber = MyBase.Columns("ChohyoNumber")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnUchiwakeNumber = MyBase.Columns("UchiwakeNumber")
            Me.columnNameKbn = MyBase.Columns("NameKbn")
            Me.columnShiteiNameH = MyBase.Columns("ShiteiNameH")
            Me.columnShiteiHyojiNameH = MyBase.Columns("ShiteiHyojiNameH")
            Me.columnShiteiNameP = MyBase.Columns("ShiteiNameP")
            Me.columnShiteiHyojiNameP = MyBase.Columns("ShiteiHyojiNameP")
            Me.columnShiteiNameM = MyBase.Columns("ShiteiNameM")
            Me.columnShiteiHyojiNameM = MyBase.Columns("ShiteiHyojiNameM")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            Me.columnNameKakkoKbn = MyBase.Columns("NameKakkoKbn")
            Me.columnKingakuKakkoKbn = MyBase.Columns("KingakuKakkoKbn")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
            Me.columnHasseiHyogenKbn = MyBase.Columns("HasseiHyogenKbn")
            Me.columnZeroOutputKbn = MyBase.Columns("ZeroOutputKbn")
            Me.columnCodeOutputKbn = MyBase.Columns("CodeOutputKbn")
            Me.columnKingakuOutputKbn = MyBase.Columns("KingakuOutputKbn")
            Me.columnHaichiKbn = MyBase.Columns("HaichiKbn")
            Me.columnTokushuLineKbn = MyBase.Columns("TokushuLineKbn")
            Me.columnTitleNumberingKbn = MyBase.Columns("TitleNumberingKbn")
            Me.columnNameOutPutPos = MyBase.Columns("NameOutPutPos")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnInyoKamokuKbn = MyBase.Columns("InyoKamokuKbn")
            Me.columnInyoKamokuNaibuID = MyBase.Columns("InyoKamokuNaibuID")
            Me.columnUchiwakeHyodai = MyBase.Columns("UchiwakeHyodai")
            Me.columnOutputKbn = MyBase.Columns("OutputKbn")
            Me.columnKamokuShiyoKbn = MyBase.Columns("KamokuShiyoKbn")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnKamokuFurigana = MyBase.Columns("KamokuFurigana")
            Me.columnKamokuKubunHenkoKbn = MyBase.Columns("KamokuKubunHenkoKbn")
            Me.columnKamokuYosoKbn = MyBase.Columns("KamokuYosoKbn")
            Me.columnKamokuKariKashiKbn = MyBase.Columns("KamokuKariKashiKbn")
            Me.columnKamokuBSPLKbn = MyBase.Columns("KamokuBSPLKbn")
            Me.columnKamokuTotalHyoKbn = MyBase.Columns("KamokuTotalHyoKbn")
            Me.columnKamokuTotalGyoKbn = MyBase.Columns("KamokuTotalGyoKbn")
            Me.columnKamokuTotalLevelKbn = MyBase.Columns("KamokuTotalLevelKbn")
            Me.columnKamokuTotalSeifuKbn = MyBase.Columns("KamokuTotalSeifuKbn")
            Me.columnKamokuShukeisakiNaibuID = MyBase.Columns("KamokuShukeisakiNaibuID")
            Me.columnKamokuBumonShiyoKbn = MyBase.Columns("KamokuBumonShiyoKbn")
            Me.columnKamokuProjectShiyoKbn = MyBase.Columns("KamokuProjectShiyoKbn")
            Me.columnKamokuKazeiKbn = MyBase.Columns("KamokuKazeiKbn")
            Me.columnKamokuZeirituKbn = MyBase.Columns("KamokuZeirituKbn")
            Me.columnKamokuZeiritsuHenkoKbn = MyBase.Columns("KamokuZeiritsuHenkoKbn")
            Me.columnKamokuInputKbn = MyBase.Columns("KamokuInputKbn")
            Me.columnKamokuSeikyuKbn = MyBase.Columns("KamokuSeikyuKbn")
            Me.columnKamokuGokeiTenkiKbn = MyBase.Columns("KamokuGokeiTenkiKbn")
            Me.columnKamokuHojoShiyoKbn = MyBase.Columns("KamokuHojoShiyoKbn")
            Me.columnKamokuSpaceHojoShiyoKbn = MyBase.Columns("KamokuSpaceHojoShiyoKbn")
            Me.columnKamokuHojoNameTenkiKbn = MyBase.Columns("KamokuHojoNameTenkiKbn")
            Me.columnKamokuGuideDispKbn = MyBase.Columns("KamokuGuideDispKbn")
            Me.columnKamokuShuyoChangeKbn = MyBase.Columns("KamokuShuyoChangeKbn")
            Me.columnGokeiShiyoKbn = MyBase.Columns("GokeiShiyoKbn")
            Me.columnGokeiCode = MyBase.Columns("GokeiCode")
            Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
            Me.columnGokeiName = MyBase.Columns("GokeiName")
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnGokeiYosoKbn = MyBase.Columns("GokeiYosoKbn")
            Me.columnGokeiKariKashiKbn = MyBase.Columns("GokeiKariKashiKbn")
            Me.columnGokeiBSPLKbn = MyBase.Columns("GokeiBSPLKbn")
            Me.columnGokeiHyoKbn = MyBase.Columns("GokeiHyoKbn")
            Me.columnGokeiGyoKbn = MyBase.Columns("GokeiGyoKbn")
            Me.columnGokeiLevelKbn = MyBase.Columns("GokeiLevelKbn")
            Me.columnGokeiSeifuKbn = MyBase.Columns("GokeiSeifuKbn")
            Me.columnGokeiShukeisakiNaibuID = MyBase.Columns("GokeiShukeisakiNaibuID")
            Me.columnGokeiBumonShiyoKbn = MyBase.Columns("GokeiBumonShiyoKbn")
            Me.columnGokeiProjectShiyoKbn = MyBase.Columns("GokeiProjectShiyoKbn")
        End Sub
    End Class
    
    Partial Public Class V_ZaiChohyoOrderExRow
        Inherits Global.System.Data.DataRow
        
        Public Property GokeiProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.GokeiProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiProjectShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableV_ZaiChohyoOrderEx.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableV_ZaiChohyoOrderEx.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ChohyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNumberNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ChohyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.HyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUchiwakeNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.UchiwakeNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUchiwakeNumberNull()
            Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.NameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.NameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiNameHNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ShiteiNameHColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiNameHNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameHColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNameHNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameHColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNameHNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameHColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiNamePNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ShiteiNamePColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiNamePNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNamePColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNamePNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNamePColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNamePNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNamePColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiNameMNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ShiteiNameMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiNameMNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNameMNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNameMNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.SeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeifuKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.SeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameKakkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.NameKakkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameKakkoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.NameKakkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuKakkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KingakuKakkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuKakkoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KingakuKakkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KasenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KasenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiHyogenKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.HasseiHyogenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiHyogenKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.HasseiHyogenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeroOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.ZeroOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeroOutputKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.ZeroOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.CodeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodeOutputKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.CodeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KingakuOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuOutputKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KingakuOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaichiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.HaichiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaichiKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.HaichiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokushuLineKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.TokushuLineKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokushuLineKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.TokushuLineKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleNumberingKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.TitleNumberingKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleNumberingKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.TitleNumberingKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameOutPutPosNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.NameOutPutPosColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameOutPutPosNull()
            Me(Me.tableV_ZaiChohyoOrderEx.NameOutPutPosColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.InyoKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKamokuKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.InyoKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKamokuNaibuIDNull()
            Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUchiwakeHyodaiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.UchiwakeHyodaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUchiwakeHyodaiNull()
            Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeHyodaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.OutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.OutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuFuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuFuriganaNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKubunHenkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuKubunHenkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKubunHenkoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuKubunHenkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuYosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuYosoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuYosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKariKashiKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuBSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuBSPLKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuBSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuTotalHyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalHyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalHyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuTotalGyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalGyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalGyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuTotalLevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalLevelKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalLevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuTotalSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalSeifuKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuShukeisakiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuShukeisakiNaibuIDNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuBumonShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuBumonShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuBumonShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuBumonShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuProjectShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuProjectShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuProjectShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuProjectShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKazeiKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuZeirituKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuZeirituKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuZeirituKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeirituKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuZeiritsuHenkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuZeiritsuHenkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuZeiritsuHenkoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeiritsuHenkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuInputKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuSeikyuKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuGokeiTenkiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuGokeiTenkiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuGokeiTenkiKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuGokeiTenkiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHojoShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuSpaceHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuSpaceHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuSpaceHojoShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuSpaceHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHojoNameTenkiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuHojoNameTenkiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHojoNameTenkiKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoNameTenkiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuGuideDispKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuGuideDispKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuGuideDispKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuGuideDispKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuShuyoChangeKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.KamokuShuyoChangeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuShuyoChangeKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.KamokuShuyoChangeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiCodeNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiNameNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiYosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiYosoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiYosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiKariKashiKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiBSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiBSPLKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiBSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiHyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiGyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiGyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiGyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiLevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiLevelKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiLevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiSeifuKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiShukeisakiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiShukeisakiNaibuIDNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiBumonShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiBumonShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiBumonShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiBumonShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiProjectShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiChohyoOrderEx.GokeiProjectShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiProjectShiyoKbnNull()
            Me(Me.tableV_ZaiChohyoOrderEx.GokeiProjectShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class V_ZaiChohyoOrderExRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_ZaiChohyoOrderExRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As V_ZaiChohyoOrderExRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As V_ZaiChohyoOrderExRow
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
