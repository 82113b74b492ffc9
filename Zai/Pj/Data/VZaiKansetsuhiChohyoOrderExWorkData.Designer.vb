'------------------------------------------------------------------------------
' Typed DataSet VZaiKansetsuhiChohyoOrderExWorkData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("VZaiKansetsuhiChohyoOrderExWorkData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VZaiKansetsuhiChohyoOrderExWorkData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "VZaiKansetsuhiChohyoOrderExWorkData"
    
    Private tableV_ZaiKansetsuhiChohyoOrderExWork As V_ZaiKansetsuhiChohyoOrderExWorkDataTable
    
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
            If (Not (ds.Tables("V_ZaiKansetsuhiChohyoOrderExWork")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZaiKansetsuhiChohyoOrderExWorkDataTable(ds.Tables("V_ZaiKansetsuhiChohyoOrderExWork")))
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
    Public ReadOnly Property V_ZaiKansetsuhiChohyoOrderExWork() As V_ZaiKansetsuhiChohyoOrderExWorkDataTable
        Get
            Return Me.tableV_ZaiKansetsuhiChohyoOrderExWork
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
        Dim cln As VZaiKansetsuhiChohyoOrderExWorkData = CType(MyBase.Clone,VZaiKansetsuhiChohyoOrderExWorkData)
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
            If (Not (ds.Tables("V_ZaiKansetsuhiChohyoOrderExWork")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZaiKansetsuhiChohyoOrderExWorkDataTable(ds.Tables("V_ZaiKansetsuhiChohyoOrderExWork")))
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
        Me.tableV_ZaiKansetsuhiChohyoOrderExWork = CType(MyBase.Tables("V_ZaiKansetsuhiChohyoOrderExWork"),V_ZaiKansetsuhiChohyoOrderExWorkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZaiKansetsuhiChohyoOrderExWork) Is Nothing) Then
                Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "VZaiKansetsuhiChohyoOrderExWorkData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_ZaiKansetsuhiChohyoOrderExWork = New V_ZaiKansetsuhiChohyoOrderExWorkDataTable()
        MyBase.Tables.Add(Me.tableV_ZaiKansetsuhiChohyoOrderExWork)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeV_ZaiKansetsuhiChohyoOrderExWork() As Boolean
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
        Dim ds As VZaiKansetsuhiChohyoOrderExWorkData = New VZaiKansetsuhiChohyoOrderExWorkData()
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
    Public Delegate Sub V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEventHandler(ByVal sender As Object, ByVal e As V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V_ZaiKansetsuhiChohyoOrderExWorkDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiKansetsuhiChohyoOrderExWorkRow)
        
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
        
        Private columnKansetsuhiNaibuID As Global.System.Data.DataColumn
        
        Private columnProjectNaibuID As Global.System.Data.DataColumn
        
        Private columnCombinedFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_ZaiKansetsuhiChohyoOrderExWork"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KansetsuhiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKansetsuhiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CombinedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombinedFlag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_ZaiKansetsuhiChohyoOrderExWorkRow
            Get
                Return CType(Me.Rows(index),V_ZaiKansetsuhiChohyoOrderExWorkRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiKansetsuhiChohyoOrderExWorkRowChanging As V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiKansetsuhiChohyoOrderExWorkRowChanged As V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiKansetsuhiChohyoOrderExWorkRowDeleting As V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiKansetsuhiChohyoOrderExWorkRowDeleted As V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZaiKansetsuhiChohyoOrderExWorkRow(ByVal row As V_ZaiKansetsuhiChohyoOrderExWorkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZaiKansetsuhiChohyoOrderExWorkRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, ByVal UchiwakeNumber As Integer, ByVal NameKbn As String, ByVal ShiteiNameH As String, ByVal ShiteiHyojiNameH As String, ByVal ShiteiNameP As String, ByVal ShiteiHyojiNameP As String, ByVal ShiteiNameM As String, ByVal ShiteiHyojiNameM As String, ByVal SeifuKbn As String, ByVal NameKakkoKbn As String, ByVal KingakuKakkoKbn As String, ByVal KasenKbn As String, ByVal HasseiHyogenKbn As String, ByVal ZeroOutputKbn As String, ByVal CodeOutputKbn As String, ByVal KingakuOutputKbn As Boolean, ByVal HaichiKbn As String, ByVal TokushuLineKbn As Integer, ByVal TitleNumberingKbn As Integer, ByVal NameOutPutPos As Integer, ByVal GyoKbn As String, ByVal InyoKamokuKbn As String, ByVal InyoKamokuNaibuID As Integer, ByVal UchiwakeHyodai As String, ByVal OutputKbn As String, ByVal KamokuShiyoKbn As String, ByVal KamokuCode As Integer, ByVal KamokuCodeChar As String, ByVal KamokuName As String, ByVal KamokuHyojiName As String, ByVal KamokuFurigana As String, ByVal KamokuKubunHenkoKbn As Boolean, ByVal KamokuYosoKbn As String, ByVal KamokuKariKashiKbn As String, ByVal KamokuBSPLKbn As String, ByVal KamokuTotalHyoKbn As String, ByVal KamokuTotalGyoKbn As Integer, ByVal KamokuTotalLevelKbn As Integer, ByVal KamokuTotalSeifuKbn As String, ByVal KamokuShukeisakiNaibuID As Integer, ByVal KamokuBumonShiyoKbn As Boolean, ByVal KamokuProjectShiyoKbn As Boolean, ByVal KamokuKazeiKbn As Integer, ByVal KamokuZeirituKbn As String, ByVal KamokuZeiritsuHenkoKbn As String, ByVal KamokuInputKbn As String, ByVal KamokuSeikyuKbn As String, ByVal KamokuGokeiTenkiKbn As Boolean, ByVal KamokuHojoShiyoKbn As Boolean, ByVal KamokuSpaceHojoShiyoKbn As Boolean, ByVal KamokuHojoNameTenkiKbn As Boolean, ByVal KamokuGuideDispKbn As String, ByVal KamokuShuyoChangeKbn As Boolean, ByVal GokeiShiyoKbn As String, ByVal GokeiCode As Integer, ByVal GokeiCodeChar As String, ByVal GokeiName As String, ByVal GokeiHyojiName As String, ByVal GokeiYosoKbn As String, ByVal GokeiKariKashiKbn As String, ByVal GokeiBSPLKbn As String, ByVal GokeiHyoKbn As String, ByVal GokeiGyoKbn As Integer, ByVal GokeiLevelKbn As Integer, ByVal GokeiSeifuKbn As String, ByVal GokeiShukeisakiNaibuID As Integer, ByVal GokeiBumonShiyoKbn As Boolean, ByVal GokeiProjectShiyoKbn As Boolean, ByVal KansetsuhiNaibuID As Integer, ByVal ProjectNaibuID As Integer, ByVal CombinedFlag As Boolean) As V_ZaiKansetsuhiChohyoOrderExWorkRow
            Dim rowV_ZaiKansetsuhiChohyoOrderExWorkRow As V_ZaiKansetsuhiChohyoOrderExWorkRow = CType(Me.NewRow,V_ZaiKansetsuhiChohyoOrderExWorkRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode, KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn, KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn, KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuBumonShiyoKbn, KamokuProjectShiyoKbn, KamokuKazeiKbn, KamokuZeirituKbn, KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn, KamokuSpaceHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn, GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn, GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID, GokeiBumonShiyoKbn, GokeiProjectShiyoKbn, KansetsuhiNaibuID, ProjectNaibuID, CombinedFlag}
            rowV_ZaiKansetsuhiChohyoOrderExWorkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZaiKansetsuhiChohyoOrderExWorkRow)
            Return rowV_ZaiKansetsuhiChohyoOrderExWorkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZaiKansetsuhiChohyoOrderExWorkDataTable = CType(MyBase.Clone,V_ZaiKansetsuhiChohyoOrderExWorkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZaiKansetsuhiChohyoOrderExWorkDataTable()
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
            Me.columnKansetsuhiNaibuID = MyBase.Columns("KansetsuhiNaibuID")
            Me.columnProjectNaibuID = MyBase.Columns("ProjectNaibuID")
            Me.columnCombinedFlag = MyBase.Columns("CombinedFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnChohyoNumber = New Global.System.Data.DataColumn("ChohyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNumber)
            Me.columnHyoKbn = New Global.System.Data.DataColumn("HyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnUchiwakeNumber = New Global.System.Data.DataColumn("UchiwakeNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUchiwakeNumber)
            Me.columnNameKbn = New Global.System.Data.DataColumn("NameKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameKbn)
            Me.columnShiteiNameH = New Global.System.Data.DataColumn("ShiteiNameH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiNameH)
            Me.columnShiteiHyojiNameH = New Global.System.Data.DataColumn("ShiteiHyojiNameH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameH)
            Me.columnShiteiNameP = New Global.System.Data.DataColumn("ShiteiNameP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiNameP)
            Me.columnShiteiHyojiNameP = New Global.System.Data.DataColumn("ShiteiHyojiNameP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameP)
            Me.columnShiteiNameM = New Global.System.Data.DataColumn("ShiteiNameM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiNameM)
            Me.columnShiteiHyojiNameM = New Global.System.Data.DataColumn("ShiteiHyojiNameM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameM)
            Me.columnSeifuKbn = New Global.System.Data.DataColumn("SeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeifuKbn)
            Me.columnNameKakkoKbn = New Global.System.Data.DataColumn("NameKakkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameKakkoKbn)
            Me.columnKingakuKakkoKbn = New Global.System.Data.DataColumn("KingakuKakkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuKakkoKbn)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
            Me.columnHasseiHyogenKbn = New Global.System.Data.DataColumn("HasseiHyogenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiHyogenKbn)
            Me.columnZeroOutputKbn = New Global.System.Data.DataColumn("ZeroOutputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroOutputKbn)
            Me.columnCodeOutputKbn = New Global.System.Data.DataColumn("CodeOutputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeOutputKbn)
            Me.columnKingakuOutputKbn = New Global.System.Data.DataColumn("KingakuOutputKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuOutputKbn)
            Me.columnHaichiKbn = New Global.System.Data.DataColumn("HaichiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaichiKbn)
            Me.columnTokushuLineKbn = New Global.System.Data.DataColumn("TokushuLineKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokushuLineKbn)
            Me.columnTitleNumberingKbn = New Global.System.Data.DataColumn("TitleNumberingKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleNumberingKbn)
            Me.columnNameOutPutPos = New Global.System.Data.DataColumn("NameOutPutPos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOutPutPos)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnInyoKamokuKbn = New Global.System.Data.DataColumn("InyoKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKamokuKbn)
            Me.columnInyoKamokuNaibuID = New Global.System.Data.DataColumn("InyoKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKamokuNaibuID)
            Me.columnUchiwakeHyodai = New Global.System.Data.DataColumn("UchiwakeHyodai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUchiwakeHyodai)
            Me.columnOutputKbn = New Global.System.Data.DataColumn("OutputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputKbn)
            Me.columnKamokuShiyoKbn = New Global.System.Data.DataColumn("KamokuShiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuShiyoKbn)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New Global.System.Data.DataColumn("KamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKamokuHyojiName = New Global.System.Data.DataColumn("KamokuHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnKamokuFurigana = New Global.System.Data.DataColumn("KamokuFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuFurigana)
            Me.columnKamokuKubunHenkoKbn = New Global.System.Data.DataColumn("KamokuKubunHenkoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKubunHenkoKbn)
            Me.columnKamokuYosoKbn = New Global.System.Data.DataColumn("KamokuYosoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuYosoKbn)
            Me.columnKamokuKariKashiKbn = New Global.System.Data.DataColumn("KamokuKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKariKashiKbn)
            Me.columnKamokuBSPLKbn = New Global.System.Data.DataColumn("KamokuBSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuBSPLKbn)
            Me.columnKamokuTotalHyoKbn = New Global.System.Data.DataColumn("KamokuTotalHyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalHyoKbn)
            Me.columnKamokuTotalGyoKbn = New Global.System.Data.DataColumn("KamokuTotalGyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalGyoKbn)
            Me.columnKamokuTotalLevelKbn = New Global.System.Data.DataColumn("KamokuTotalLevelKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalLevelKbn)
            Me.columnKamokuTotalSeifuKbn = New Global.System.Data.DataColumn("KamokuTotalSeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalSeifuKbn)
            Me.columnKamokuShukeisakiNaibuID = New Global.System.Data.DataColumn("KamokuShukeisakiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuShukeisakiNaibuID)
            Me.columnKamokuBumonShiyoKbn = New Global.System.Data.DataColumn("KamokuBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuBumonShiyoKbn)
            Me.columnKamokuProjectShiyoKbn = New Global.System.Data.DataColumn("KamokuProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuProjectShiyoKbn)
            Me.columnKamokuKazeiKbn = New Global.System.Data.DataColumn("KamokuKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKazeiKbn)
            Me.columnKamokuZeirituKbn = New Global.System.Data.DataColumn("KamokuZeirituKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuZeirituKbn)
            Me.columnKamokuZeiritsuHenkoKbn = New Global.System.Data.DataColumn("KamokuZeiritsuHenkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuZeiritsuHenkoKbn)
            Me.columnKamokuInputKbn = New Global.System.Data.DataColumn("KamokuInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuInputKbn)
            Me.columnKamokuSeikyuKbn = New Global.System.Data.DataColumn("KamokuSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuSeikyuKbn)
            Me.columnKamokuGokeiTenkiKbn = New Global.System.Data.DataColumn("KamokuGokeiTenkiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuGokeiTenkiKbn)
            Me.columnKamokuHojoShiyoKbn = New Global.System.Data.DataColumn("KamokuHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHojoShiyoKbn)
            Me.columnKamokuSpaceHojoShiyoKbn = New Global.System.Data.DataColumn("KamokuSpaceHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuSpaceHojoShiyoKbn)
            Me.columnKamokuHojoNameTenkiKbn = New Global.System.Data.DataColumn("KamokuHojoNameTenkiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHojoNameTenkiKbn)
            Me.columnKamokuGuideDispKbn = New Global.System.Data.DataColumn("KamokuGuideDispKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuGuideDispKbn)
            Me.columnKamokuShuyoChangeKbn = New Global.System.Data.DataColumn("KamokuShuyoChangeKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuShuyoChangeKbn)
            Me.columnGokeiShiyoKbn = New Global.System.Data.DataColumn("GokeiShiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiShiyoKbn)
            Me.columnGokeiCode = New Global.System.Data.DataColumn("GokeiCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCode)
            Me.columnGokeiCodeChar = New Global.System.Data.DataColumn("GokeiCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCodeChar)
            Me.columnGokeiName = New Global.System.Data.DataColumn("GokeiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiName)
            Me.columnGokeiHyojiName = New Global.System.Data.DataColumn("GokeiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyojiName)
            Me.columnGokeiYosoKbn = New Global.System.Data.DataColumn("GokeiYosoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiYosoKbn)
            Me.columnGokeiKariKashiKbn = New Global.System.Data.DataColumn("GokeiKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiKariKashiKbn)
            Me.columnGokeiBSPLKbn = New Global.System.Data.DataColumn("GokeiBSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiBSPLKbn)
            Me.columnGokeiHyoKbn = New Global.System.Data.DataColumn("GokeiHyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyoKbn)
            Me.columnGokeiGyoKbn = New Global.System.Data.DataColumn("GokeiGyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiGyoKbn)
            Me.columnGokeiLevelKbn = New Global.System.Data.DataColumn("GokeiLevelKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiLevelKbn)
            Me.columnGokeiSeifuKbn = New Global.System.Data.DataColumn("GokeiSeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiSeifuKbn)
            Me.columnGokeiShukeisakiNaibuID = New Global.System.Data.DataColumn("GokeiShukeisakiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiShukeisakiNaibuID)
            Me.columnGokeiBumonShiyoKbn = New Global.System.Data.DataColumn("GokeiBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiBumonShiyoKbn)
            Me.columnGokeiProjectShiyoKbn = New Global.System.Data.DataColumn("GokeiProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiProjectShiyoKbn)
            Me.columnKansetsuhiNaibuID = New Global.System.Data.DataColumn("KansetsuhiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKansetsuhiNaibuID)
            Me.columnProjectNaibuID = New Global.System.Data.DataColumn("ProjectNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectNaibuID)
            Me.columnCombinedFlag = New Global.System.Data.DataColumn("CombinedFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombinedFlag)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ZaiKansetsuhiChohyoOrderExWorkRow() As V_ZaiKansetsuhiChohyoOrderExWorkRow
            Return CType(Me.NewRow,V_ZaiKansetsuhiChohyoOrderExWorkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ZaiKansetsuhiChohyoOrderExWorkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ZaiKansetsuhiChohyoOrderExWorkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ZaiKansetsuhiChohyoOrderExWorkRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ZaiKansetsuhiChohyoOrderExWorkRowChanged(Me, New V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEvent(CType(e.Row,V_ZaiKansetsuhiChohyoOrderExWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ZaiKansetsuhiChohyoOrderExWorkRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ZaiKansetsuhiChohyoOrderExWorkRowChanging(Me, New V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEvent(CType(e.Row,V_ZaiKansetsuhiChohyoOrderExWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ZaiKansetsuhiChohyoOrderExWorkRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ZaiKansetsuhiChohyoOrderExWorkRowDeleted(Me, New V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEvent(CType(e.Row,V_ZaiKansetsuhiChohyoOrderExWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ZaiKansetsuhiChohyoOrderExWorkRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ZaiKansetsuhiChohyoOrderExWorkRowDeleting(Me, New V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEvent(CType(e.Row,V_ZaiKansetsuhiChohyoOrderExWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ZaiKansetsuhiChohyoOrderExWorkRow(ByVal row As V_ZaiKansetsuhiChohyoOrderExWorkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VZaiKansetsuhiChohyoOrderExWorkData = New VZaiKansetsuhiChohyoOrderExWorkData()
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
            attribute2.FixedValue = "V_ZaiKansetsuhiChohyoOrderExWorkDataTable"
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
    Partial Public Class V_ZaiKansetsuhiChohyoOrderExWorkRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZaiKansetsuhiChohyoOrderExWork As V_ZaiKansetsuhiChohyoOrderExWorkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_ZaiKansetsuhiChohyoOrderExWork = CType(Me.Table,V_ZaiKansetsuhiChohyoOrderExWorkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNumber() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ChohyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ChohyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ChohyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ChohyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ChohyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'HyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GyoRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUchiwakeNumber() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UchiwakeNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'UchiwakeNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'NameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameH() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameH() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ShiteiNameH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameH() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameH() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ShiteiHyojiNameH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameP() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNamePColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameP() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNamePColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ShiteiNameP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameP() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNamePColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameP() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNamePColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ShiteiHyojiNameP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameM() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ShiteiNameM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameM() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ShiteiHyojiNameM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'SeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKakkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKakkoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'NameKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuKakkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuKakkoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KingakuKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KasenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KasenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KasenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiHyogenKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HasseiHyogenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HasseiHyogenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiHyogenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HasseiHyogenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'HasseiHyogenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HasseiHyogenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeroOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ZeroOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ZeroOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeroOutputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ZeroOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ZeroOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ZeroOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCodeOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CodeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CodeOutputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CodeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'CodeOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuOutputKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KingakuOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaichiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HaichiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HaichiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaichiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HaichiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'HaichiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HaichiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokushuLineKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TokushuLineKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TokushuLineKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokushuLineKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TokushuLineKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'TokushuLineKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TokushuLineKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleNumberingKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TitleNumberingKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TitleNumberingKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TitleNumberingKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TitleNumberingKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'TitleNumberingKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TitleNumberingKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameOutPutPos() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameOutPutPosColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameOutPutPosColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameOutPutPos() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameOutPutPosColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'NameOutPutPos' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameOutPutPosColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'InyoKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'InyoKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUchiwakeHyodai() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeHyodaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeHyodaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UchiwakeHyodai() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeHyodaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'UchiwakeHyodai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeHyodaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.OutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.OutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'OutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuShiyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCodeChar() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuFurigana() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuFurigana() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKubunHenkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKubunHenkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKubunHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKubunHenkoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKubunHenkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuKubunHenkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKubunHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuYosoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuYosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuYosoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuYosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuYosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKariKashiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKariKashiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuBSPLKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuBSPLKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBSPLKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuBSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalHyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalHyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalHyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalHyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuTotalHyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalGyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalGyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalGyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalGyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuTotalGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalLevelKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalLevelKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalLevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuTotalLevelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalSeifuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalSeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuTotalSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuShukeisakiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuBumonShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuProjectShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKazeiKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuZeirituKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeirituKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeirituKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuZeirituKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeirituKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuZeirituKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeirituKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuZeiritsuHenkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeiritsuHenkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeiritsuHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuZeiritsuHenkoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeiritsuHenkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuZeiritsuHenkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeiritsuHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuSeikyuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuGokeiTenkiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGokeiTenkiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGokeiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuGokeiTenkiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGokeiTenkiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuGokeiTenkiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGokeiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuSpaceHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSpaceHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuSpaceHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSpaceHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuSpaceHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHojoNameTenkiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoNameTenkiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoNameTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHojoNameTenkiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoNameTenkiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuHojoNameTenkiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoNameTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuGuideDispKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuGuideDispKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuGuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuShuyoChangeKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShuyoChangeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShuyoChangeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuShuyoChangeKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShuyoChangeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KamokuShuyoChangeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShuyoChangeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiShiyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCodeChar() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiName() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiYosoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiYosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiYosoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiYosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiYosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiKariKashiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiKariKashiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiBSPLKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiBSPLKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBSPLKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiBSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiHyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiGyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiGyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiGyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiGyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiLevelKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiLevelKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiLevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiLevelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiSeifuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiSeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiShukeisakiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiBumonShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'GokeiProjectShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKansetsuhiNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KansetsuhiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KansetsuhiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KansetsuhiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KansetsuhiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'KansetsuhiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KansetsuhiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NProjectNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ProjectNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ProjectNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ProjectNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ProjectNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'ProjectNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ProjectNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCombinedFlag() As Object
            Get
                Return Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CombinedFlagColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CombinedFlagColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CombinedFlag() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CombinedFlagColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiKansetsuhiChohyoOrderExWork' にある列 'CombinedFlag' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CombinedFlagColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ChohyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNumberNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ChohyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUchiwakeNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUchiwakeNumberNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiNameHNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameHColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiNameHNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameHColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNameHNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameHColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNameHNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameHColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiNamePNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNamePColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiNamePNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNamePColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNamePNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNamePColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNamePNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNamePColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiNameMNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiNameMNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiNameMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNameMNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNameMNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ShiteiHyojiNameMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.SeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeifuKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.SeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameKakkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKakkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameKakkoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameKakkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuKakkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuKakkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuKakkoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuKakkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KasenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KasenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiHyogenKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HasseiHyogenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiHyogenKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HasseiHyogenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeroOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ZeroOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeroOutputKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ZeroOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CodeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodeOutputKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CodeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuOutputKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KingakuOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaichiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HaichiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaichiKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.HaichiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokushuLineKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TokushuLineKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokushuLineKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TokushuLineKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleNumberingKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TitleNumberingKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleNumberingKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.TitleNumberingKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameOutPutPosNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameOutPutPosColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameOutPutPosNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.NameOutPutPosColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKamokuKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKamokuNaibuIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.InyoKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUchiwakeHyodaiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeHyodaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUchiwakeHyodaiNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.UchiwakeHyodaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.OutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.OutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuFuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuFuriganaNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKubunHenkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKubunHenkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKubunHenkoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKubunHenkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuYosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuYosoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuYosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKariKashiKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuBSPLKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalHyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalHyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalHyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalGyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalGyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalGyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalLevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalLevelKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalLevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalSeifuKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuTotalSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShukeisakiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuShukeisakiNaibuIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuBumonShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBumonShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuBumonShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuBumonShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuProjectShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuProjectShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuProjectShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuProjectShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKazeiKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuZeirituKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeirituKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuZeirituKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeirituKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuZeiritsuHenkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeiritsuHenkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuZeiritsuHenkoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuZeiritsuHenkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuInputKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuSeikyuKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuGokeiTenkiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGokeiTenkiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuGokeiTenkiKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGokeiTenkiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHojoShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuSpaceHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSpaceHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuSpaceHojoShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuSpaceHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuHojoNameTenkiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoNameTenkiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuHojoNameTenkiKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuHojoNameTenkiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuGuideDispKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGuideDispKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuGuideDispKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuGuideDispKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuShuyoChangeKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShuyoChangeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuShuyoChangeKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KamokuShuyoChangeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiCodeNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiNameNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiYosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiYosoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiYosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiKariKashiKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiBSPLKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiHyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiGyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiGyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiGyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiLevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiLevelKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiLevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiSeifuKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShukeisakiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiShukeisakiNaibuIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiBumonShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBumonShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiBumonShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiBumonShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiProjectShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiProjectShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiProjectShiyoKbnNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.GokeiProjectShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKansetsuhiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KansetsuhiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKansetsuhiNaibuIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.KansetsuhiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ProjectNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNaibuIDNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.ProjectNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCombinedFlagNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CombinedFlagColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCombinedFlagNull()
            Me(Me.tableV_ZaiKansetsuhiChohyoOrderExWork.CombinedFlagColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class V_ZaiKansetsuhiChohyoOrderExWorkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_ZaiKansetsuhiChohyoOrderExWorkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As V_ZaiKansetsuhiChohyoOrderExWorkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As V_ZaiKansetsuhiChohyoOrderExWorkRow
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
