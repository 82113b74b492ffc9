Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShKamokuShukeiMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiShKamokuShukeiMeisaiData
    Inherits Global.System.Data.DataSet
    
    Private tableC_ZaiShKamokuShukeiMeisai As C_ZaiShKamokuShukeiMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiShKamokuShukeiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShKamokuShukeiMeisaiDataTable(ds.Tables("C_ZaiShKamokuShukeiMeisai")))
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
    Public ReadOnly Property C_ZaiShKamokuShukeiMeisai() As C_ZaiShKamokuShukeiMeisaiDataTable
        Get
            Return Me.tableC_ZaiShKamokuShukeiMeisai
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
        Dim cln As CZaiShKamokuShukeiMeisaiData = CType(MyBase.Clone,CZaiShKamokuShukeiMeisaiData)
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
            If (Not (ds.Tables("C_ZaiShKamokuShukeiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShKamokuShukeiMeisaiDataTable(ds.Tables("C_ZaiShKamokuShukeiMeisai")))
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
        Me.tableC_ZaiShKamokuShukeiMeisai = CType(MyBase.Tables("C_ZaiShKamokuShukeiMeisai"),C_ZaiShKamokuShukeiMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiShKamokuShukeiMeisai) Is Nothing) Then
                Me.tableC_ZaiShKamokuShukeiMeisai.InitVars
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
        Me.tableC_ZaiShKamokuShukeiMeisai = New C_ZaiShKamokuShukeiMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShKamokuShukeiMeisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiShKamokuShukeiMeisai() As Boolean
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
        Dim ds As CZaiShKamokuShukeiMeisaiData = New CZaiShKamokuShukeiMeisaiData()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiShKamokuShukeiMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKamokuShukeiMeisaiRow)
        
        Private columnYosoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnHyojiName As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnBSPLKbn As Global.System.Data.DataColumn
        
        Private columnKamokuKbn As Global.System.Data.DataColumn
        
        Private columnKichuZogengaku As Global.System.Data.DataColumn
        
        Private columnFukazeiTorihiki As Global.System.Data.DataColumn
        
        Private columnYushutsuTorihiki As Global.System.Data.DataColumn
        
        Private columnHikazeiTorihiki As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnKazeiTorihikiTotal As Global.System.Data.DataColumn
        
        Private columnKazeiTorihiki3percent As Global.System.Data.DataColumn
        
        Private columnKazeiTorihiki4percent As Global.System.Data.DataColumn
        
        Private columnKazeiTorihiki6_3percent As Global.System.Data.DataColumn
        
        Private columnKazeiTorihiki6_24percent As Global.System.Data.DataColumn
        
        Private columnKazeiTorihiki7_8percent As Global.System.Data.DataColumn
        
        Private columnKazeiKamotsuTotal As Global.System.Data.DataColumn
        
        Private columnKazeiKamotsu3percent As Global.System.Data.DataColumn
        
        Private columnKazeiKamotsu4percent As Global.System.Data.DataColumn
        
        Private columnKazeiKamotsu6_3percent As Global.System.Data.DataColumn
        
        Private columnKazeiKamotsu6_24percent As Global.System.Data.DataColumn
        
        Private columnKazeiKamotsu7_8percent As Global.System.Data.DataColumn
        
        Private columnKazeiShiireTotal As Global.System.Data.DataColumn
        
        Private columnKazeiShiire3percent As Global.System.Data.DataColumn
        
        Private columnKazeiShiire4percent As Global.System.Data.DataColumn
        
        Private columnKazeiShiire6_3percent As Global.System.Data.DataColumn
        
        Private columnKazeiShiire6_24percent As Global.System.Data.DataColumn
        
        Private columnKazeiShiire7_8percent As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiireTotal As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiire6_3percent As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiire6_24percent As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiire7_8percent As Global.System.Data.DataColumn
        
        Private columnUriageShiireKbn As Global.System.Data.DataColumn
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnNameKbn As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameH As Global.System.Data.DataColumn
        
        Private columnNameKakkoKbn As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        Private columnGokeiHyojiName As Global.System.Data.DataColumn
        
        Private columnGokeiKamokuKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiShKamokuShukeiMeisai"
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
        Public ReadOnly Property YosoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosoKbn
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
        Public ReadOnly Property HojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNaibuID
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
        Public ReadOnly Property HyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiName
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
        Public ReadOnly Property HojoHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSPLKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSPLKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KichuZogengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKichuZogengaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukazeiTorihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukazeiTorihiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YushutsuTorihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYushutsuTorihiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiTorihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiTorihiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiTorihikiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTorihikiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiTorihiki3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTorihiki3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiTorihiki4percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTorihiki4percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiTorihiki6_3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTorihiki6_3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiTorihiki6_24percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTorihiki6_24percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiTorihiki7_8percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTorihiki7_8percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKamotsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKamotsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKamotsu3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKamotsu3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKamotsu4percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKamotsu4percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKamotsu6_3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKamotsu6_3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKamotsu6_24percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKamotsu6_24percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKamotsu7_8percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKamotsu7_8percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiire3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiire4percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire4percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiire6_3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire6_3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiire6_24percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire6_24percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiire7_8percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire7_8percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiireTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiire6_3percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire6_3percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiire6_24percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire6_24percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiire7_8percentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire7_8percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageShiireKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageShiireKbn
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
        Public ReadOnly Property NameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameKbn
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
        Public ReadOnly Property NameKakkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameKakkoKbn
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
        Public ReadOnly Property GokeiHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiKamokuKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShKamokuShukeiMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiShKamokuShukeiMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKamokuShukeiMeisaiRowChanging As C_ZaiShKamokuShukeiMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKamokuShukeiMeisaiRowChanged As C_ZaiShKamokuShukeiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKamokuShukeiMeisaiRowDeleting As C_ZaiShKamokuShukeiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKamokuShukeiMeisaiRowDeleted As C_ZaiShKamokuShukeiMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShKamokuShukeiMeisaiRow(ByVal row As C_ZaiShKamokuShukeiMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShKamokuShukeiMeisaiRow( _
                    ByVal YosoKbn As String,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuCodeChar As String,  _
                    ByVal HyojiName As String,  _
                    ByVal HojoCode As String,  _
                    ByVal HojoHyojiName As String,  _
                    ByVal BSPLKbn As String,  _
                    ByVal KamokuKbn As String,  _
                    ByVal KichuZogengaku As Decimal,  _
                    ByVal FukazeiTorihiki As Decimal,  _
                    ByVal YushutsuTorihiki As Decimal,  _
                    ByVal HikazeiTorihiki As Decimal,  _
                    ByVal TokuteiKazeiShiire As Decimal,  _
                    ByVal KazeiTorihikiTotal As Decimal,  _
                    ByVal KazeiTorihiki3percent As Decimal,  _
                    ByVal KazeiTorihiki4percent As Decimal,  _
                    ByVal KazeiTorihiki6_3percent As Decimal,  _
                    ByVal KazeiTorihiki6_24percent As Decimal,  _
                    ByVal KazeiTorihiki7_8percent As Decimal,  _
                    ByVal KazeiKamotsuTotal As Decimal,  _
                    ByVal KazeiKamotsu3percent As Decimal,  _
                    ByVal KazeiKamotsu4percent As Decimal,  _
                    ByVal KazeiKamotsu6_3percent As Decimal,  _
                    ByVal KazeiKamotsu6_24percent As Decimal,  _
                    ByVal KazeiKamotsu7_8percent As Decimal,  _
                    ByVal KazeiShiireTotal As Decimal,  _
                    ByVal KazeiShiire3percent As Decimal,  _
                    ByVal KazeiShiire4percent As Decimal,  _
                    ByVal KazeiShiire6_3percent As Decimal,  _
                    ByVal KazeiShiire6_24percent As Decimal,  _
                    ByVal KazeiShiire7_8percent As Decimal,  _
                    ByVal TokuteiKazeiShiireTotal As Decimal,  _
                    ByVal TokuteiKazeiShiire6_3percent As Decimal,  _
                    ByVal TokuteiKazeiShiire6_24percent As Decimal,  _
                    ByVal TokuteiKazeiShiire7_8percent As Decimal,  _
                    ByVal UriageShiireKbn As String,  _
                    ByVal HyoKbn As Integer,  _
                    ByVal GyoRenban As Integer,  _
                    ByVal NameKbn As String,  _
                    ByVal ShiteiHyojiNameH As String,  _
                    ByVal NameKakkoKbn As String,  _
                    ByVal KasenKbn As String,  _
                    ByVal GokeiHyojiName As String,  _
                    ByVal GokeiKamokuKbn As String) As C_ZaiShKamokuShukeiMeisaiRow
            Dim rowC_ZaiShKamokuShukeiMeisaiRow As C_ZaiShKamokuShukeiMeisaiRow = CType(Me.NewRow,C_ZaiShKamokuShukeiMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {YosoKbn, KamokuNaibuID, HojoNaibuID, KamokuCode, KamokuCodeChar, HyojiName, HojoCode, HojoHyojiName, BSPLKbn, KamokuKbn, KichuZogengaku, FukazeiTorihiki, YushutsuTorihiki, HikazeiTorihiki, TokuteiKazeiShiire, KazeiTorihikiTotal, KazeiTorihiki3percent, KazeiTorihiki4percent, KazeiTorihiki6_3percent, KazeiTorihiki6_24percent, KazeiTorihiki7_8percent, KazeiKamotsuTotal, KazeiKamotsu3percent, KazeiKamotsu4percent, KazeiKamotsu6_3percent, KazeiKamotsu6_24percent, KazeiKamotsu7_8percent, KazeiShiireTotal, KazeiShiire3percent, KazeiShiire4percent, KazeiShiire6_3percent, KazeiShiire6_24percent, KazeiShiire7_8percent, TokuteiKazeiShiireTotal, TokuteiKazeiShiire6_3percent, TokuteiKazeiShiire6_24percent, TokuteiKazeiShiire7_8percent, UriageShiireKbn, HyoKbn, GyoRenban, NameKbn, ShiteiHyojiNameH, NameKakkoKbn, KasenKbn, GokeiHyojiName, GokeiKamokuKbn}
            rowC_ZaiShKamokuShukeiMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShKamokuShukeiMeisaiRow)
            Return rowC_ZaiShKamokuShukeiMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShKamokuShukeiMeisaiDataTable = CType(MyBase.Clone,C_ZaiShKamokuShukeiMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShKamokuShukeiMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnKichuZogengaku = MyBase.Columns("KichuZogengaku")
            Me.columnFukazeiTorihiki = MyBase.Columns("FukazeiTorihiki")
            Me.columnYushutsuTorihiki = MyBase.Columns("YushutsuTorihiki")
            Me.columnHikazeiTorihiki = MyBase.Columns("HikazeiTorihiki")
            Me.columnTokuteiKazeiShiire = MyBase.Columns("TokuteiKazeiShiire")
            Me.columnKazeiTorihikiTotal = MyBase.Columns("KazeiTorihikiTotal")
            Me.columnKazeiTorihiki3percent = MyBase.Columns("KazeiTorihiki3percent")
            Me.columnKazeiTorihiki4percent = MyBase.Columns("KazeiTorihiki4percent")
            Me.columnKazeiTorihiki6_3percent = MyBase.Columns("KazeiTorihiki6_3percent")
            Me.columnKazeiTorihiki6_24percent = MyBase.Columns("KazeiTorihiki6_24percent")
            Me.columnKazeiTorihiki7_8percent = MyBase.Columns("KazeiTorihiki7_8percent")
            Me.columnKazeiKamotsuTotal = MyBase.Columns("KazeiKamotsuTotal")
            Me.columnKazeiKamotsu3percent = MyBase.Columns("KazeiKamotsu3percent")
            Me.columnKazeiKamotsu4percent = MyBase.Columns("KazeiKamotsu4percent")
            Me.columnKazeiKamotsu6_3percent = MyBase.Columns("KazeiKamotsu6_3percent")
            Me.columnKazeiKamotsu6_24percent = MyBase.Columns("KazeiKamotsu6_24percent")
            Me.columnKazeiKamotsu7_8percent = MyBase.Columns("KazeiKamotsu7_8percent")
            Me.columnKazeiShiireTotal = MyBase.Columns("KazeiShiireTotal")
            Me.columnKazeiShiire3percent = MyBase.Columns("KazeiShiire3percent")
            Me.columnKazeiShiire4percent = MyBase.Columns("KazeiShiire4percent")
            Me.columnKazeiShiire6_3percent = MyBase.Columns("KazeiShiire6_3percent")
            Me.columnKazeiShiire6_24percent = MyBase.Columns("KazeiShiire6_24percent")
            Me.columnKazeiShiire7_8percent = MyBase.Columns("KazeiShiire7_8percent")
            Me.columnTokuteiKazeiShiireTotal = MyBase.Columns("TokuteiKazeiShiireTotal")
            Me.columnTokuteiKazeiShiire6_3percent = MyBase.Columns("TokuteiKazeiShiire6_3percent")
            Me.columnTokuteiKazeiShiire6_24percent = MyBase.Columns("TokuteiKazeiShiire6_24percent")
            Me.columnTokuteiKazeiShiire7_8percent = MyBase.Columns("TokuteiKazeiShiire7_8percent")
            Me.columnUriageShiireKbn = MyBase.Columns("UriageShiireKbn")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnNameKbn = MyBase.Columns("NameKbn")
            Me.columnShiteiHyojiNameH = MyBase.Columns("ShiteiHyojiNameH")
            Me.columnNameKakkoKbn = MyBase.Columns("NameKakkoKbn")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnGokeiKamokuKbn = MyBase.Columns("GokeiKamokuKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYosoKbn = New Global.System.Data.DataColumn("YosoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosoKbn)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New Global.System.Data.DataColumn("KamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnHyojiName = New Global.System.Data.DataColumn("HyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoHyojiName = New Global.System.Data.DataColumn("HojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoHyojiName)
            Me.columnBSPLKbn = New Global.System.Data.DataColumn("BSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSPLKbn)
            Me.columnKamokuKbn = New Global.System.Data.DataColumn("KamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKbn)
            Me.columnKichuZogengaku = New Global.System.Data.DataColumn("KichuZogengaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKichuZogengaku)
            Me.columnFukazeiTorihiki = New Global.System.Data.DataColumn("FukazeiTorihiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukazeiTorihiki)
            Me.columnYushutsuTorihiki = New Global.System.Data.DataColumn("YushutsuTorihiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYushutsuTorihiki)
            Me.columnHikazeiTorihiki = New Global.System.Data.DataColumn("HikazeiTorihiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiTorihiki)
            Me.columnTokuteiKazeiShiire = New Global.System.Data.DataColumn("TokuteiKazeiShiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire)
            Me.columnKazeiTorihikiTotal = New Global.System.Data.DataColumn("KazeiTorihikiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiTorihikiTotal)
            Me.columnKazeiTorihiki3percent = New Global.System.Data.DataColumn("KazeiTorihiki3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiTorihiki3percent)
            Me.columnKazeiTorihiki4percent = New Global.System.Data.DataColumn("KazeiTorihiki4percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiTorihiki4percent)
            Me.columnKazeiTorihiki6_3percent = New Global.System.Data.DataColumn("KazeiTorihiki6_3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiTorihiki6_3percent)
            Me.columnKazeiTorihiki6_24percent = New Global.System.Data.DataColumn("KazeiTorihiki6_24percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiTorihiki6_24percent)
            Me.columnKazeiTorihiki7_8percent = New Global.System.Data.DataColumn("KazeiTorihiki7_8percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiTorihiki7_8percent)
            Me.columnKazeiKamotsuTotal = New Global.System.Data.DataColumn("KazeiKamotsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKamotsuTotal)
            Me.columnKazeiKamotsu3percent = New Global.System.Data.DataColumn("KazeiKamotsu3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKamotsu3percent)
            Me.columnKazeiKamotsu4percent = New Global.System.Data.DataColumn("KazeiKamotsu4percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKamotsu4percent)
            Me.columnKazeiKamotsu6_3percent = New Global.System.Data.DataColumn("KazeiKamotsu6_3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKamotsu6_3percent)
            Me.columnKazeiKamotsu6_24percent = New Global.System.Data.DataColumn("KazeiKamotsu6_24percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKamotsu6_24percent)
            Me.columnKazeiKamotsu7_8percent = New Global.System.Data.DataColumn("KazeiKamotsu7_8percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKamotsu7_8percent)
            Me.columnKazeiShiireTotal = New Global.System.Data.DataColumn("KazeiShiireTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireTotal)
            Me.columnKazeiShiire3percent = New Global.System.Data.DataColumn("KazeiShiire3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire3percent)
            Me.columnKazeiShiire4percent = New Global.System.Data.DataColumn("KazeiShiire4percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire4percent)
            Me.columnKazeiShiire6_3percent = New Global.System.Data.DataColumn("KazeiShiire6_3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire6_3percent)
            Me.columnKazeiShiire6_24percent = New Global.System.Data.DataColumn("KazeiShiire6_24percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire6_24percent)
            Me.columnKazeiShiire7_8percent = New Global.System.Data.DataColumn("KazeiShiire7_8percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire7_8percent)
            Me.columnTokuteiKazeiShiireTotal = New Global.System.Data.DataColumn("TokuteiKazeiShiireTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiireTotal)
            Me.columnTokuteiKazeiShiire6_3percent = New Global.System.Data.DataColumn("TokuteiKazeiShiire6_3percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire6_3percent)
            Me.columnTokuteiKazeiShiire6_24percent = New Global.System.Data.DataColumn("TokuteiKazeiShiire6_24percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire6_24percent)
            Me.columnTokuteiKazeiShiire7_8percent = New Global.System.Data.DataColumn("TokuteiKazeiShiire7_8percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire7_8percent)
            Me.columnUriageShiireKbn = New Global.System.Data.DataColumn("UriageShiireKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageShiireKbn)
            Me.columnHyoKbn = New Global.System.Data.DataColumn("HyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnNameKbn = New Global.System.Data.DataColumn("NameKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameKbn)
            Me.columnShiteiHyojiNameH = New Global.System.Data.DataColumn("ShiteiHyojiNameH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameH)
            Me.columnNameKakkoKbn = New Global.System.Data.DataColumn("NameKakkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameKakkoKbn)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
            Me.columnGokeiHyojiName = New Global.System.Data.DataColumn("GokeiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyojiName)
            Me.columnGokeiKamokuKbn = New Global.System.Data.DataColumn("GokeiKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiKamokuKbn)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShKamokuShukeiMeisaiRow() As C_ZaiShKamokuShukeiMeisaiRow
            Return CType(Me.NewRow,C_ZaiShKamokuShukeiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShKamokuShukeiMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShKamokuShukeiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShKamokuShukeiMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiMeisaiRowChanged(Me, New C_ZaiShKamokuShukeiMeisaiRowChangeEvent(CType(e.Row,C_ZaiShKamokuShukeiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShKamokuShukeiMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiMeisaiRowChanging(Me, New C_ZaiShKamokuShukeiMeisaiRowChangeEvent(CType(e.Row,C_ZaiShKamokuShukeiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShKamokuShukeiMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiMeisaiRowDeleted(Me, New C_ZaiShKamokuShukeiMeisaiRowChangeEvent(CType(e.Row,C_ZaiShKamokuShukeiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShKamokuShukeiMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKamokuShukeiMeisaiRowDeleting(Me, New C_ZaiShKamokuShukeiMeisaiRowChangeEvent(CType(e.Row,C_ZaiShKamokuShukeiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShKamokuShukeiMeisaiRow(ByVal row As C_ZaiShKamokuShukeiMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShKamokuShukeiMeisaiData = New CZaiShKamokuShukeiMeisaiData()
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
            attribute2.FixedValue = "C_ZaiShKamokuShukeiMeisaiDataTable"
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
    Partial Public Class C_ZaiShKamokuShukeiMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShKamokuShukeiMeisai As C_ZaiShKamokuShukeiMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShKamokuShukeiMeisai = CType(Me.Table,C_ZaiShKamokuShukeiMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.YosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.YosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'YosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'HyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'HojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'HojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.BSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BSPLKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.BSPLKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'BSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKichuZogengaku() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KichuZogengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KichuZogengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KichuZogengaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KichuZogengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KichuZogengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KichuZogengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukazeiTorihiki() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.FukazeiTorihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.FukazeiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukazeiTorihiki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.FukazeiTorihikiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'FukazeiTorihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.FukazeiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYushutsuTorihiki() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.YushutsuTorihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.YushutsuTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YushutsuTorihiki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.YushutsuTorihikiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'YushutsuTorihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.YushutsuTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiTorihiki() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.HikazeiTorihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HikazeiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiTorihiki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.HikazeiTorihikiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'HikazeiTorihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HikazeiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiire() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'TokuteiKazeiShiire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTorihikiTotal() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTorihikiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihikiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiTorihikiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTorihiki3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTorihiki3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiTorihiki3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTorihiki4percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki4percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki4percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTorihiki4percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki4percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiTorihiki4percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki4percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTorihiki6_3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTorihiki6_3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiTorihiki6_3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTorihiki6_24percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_24percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTorihiki6_24percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_24percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiTorihiki6_24percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTorihiki7_8percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki7_8percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTorihiki7_8percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki7_8percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiTorihiki7_8percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKamotsuTotal() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKamotsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiKamotsuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKamotsu3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKamotsu3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiKamotsu3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKamotsu4percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu4percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu4percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKamotsu4percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu4percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiKamotsu4percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu4percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKamotsu6_3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKamotsu6_3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiKamotsu6_3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKamotsu6_24percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_24percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKamotsu6_24percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_24percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiKamotsu6_24percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKamotsu7_8percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu7_8percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKamotsu7_8percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu7_8percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiKamotsu7_8percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireTotal() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiireTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiireTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiireTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiShiireTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiireTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiire3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiire3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiShiire3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiire4percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire4percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire4percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiire4percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire4percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiShiire4percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire4percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiire6_3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiire6_3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiShiire6_3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiire6_24percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_24percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiire6_24percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_24percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiShiire6_24percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiire7_8percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire7_8percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiire7_8percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire7_8percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KazeiShiire7_8percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiireTotal() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiireTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'TokuteiKazeiShiireTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire6_3percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_3percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiire6_3percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_3percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'TokuteiKazeiShiire6_3percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_3percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire6_24percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_24percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiire6_24percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_24percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'TokuteiKazeiShiire6_24percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_24percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire7_8percent() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire7_8percentColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiire7_8percent() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire7_8percentColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'TokuteiKazeiShiire7_8percent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire7_8percentColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageShiireKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.UriageShiireKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.UriageShiireKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageShiireKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.UriageShiireKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'UriageShiireKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.UriageShiireKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'HyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKamokuShukeiMeisai.GyoRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'GyoRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'NameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameH() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.ShiteiHyojiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameH() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.ShiteiHyojiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'ShiteiHyojiNameH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKakkoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKakkoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'NameKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.KasenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.KasenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'KasenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'GokeiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiKamokuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKamokuShukeiMeisai' にある列 'GokeiKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.YosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosoKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.YosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.HyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiNameNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.HojoHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.HojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.BSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSPLKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.BSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKichuZogengakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KichuZogengakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKichuZogengakuNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KichuZogengakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukazeiTorihikiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.FukazeiTorihikiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukazeiTorihikiNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.FukazeiTorihikiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYushutsuTorihikiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.YushutsuTorihikiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYushutsuTorihikiNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.YushutsuTorihikiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiTorihikiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.HikazeiTorihikiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiTorihikiNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.HikazeiTorihikiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiTorihikiTotalNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihikiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiTorihikiTotalNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihikiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiTorihiki3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiTorihiki3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiTorihiki4percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki4percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiTorihiki4percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki4percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiTorihiki6_3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiTorihiki6_3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiTorihiki6_24percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_24percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiTorihiki6_24percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki6_24percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiTorihiki7_8percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki7_8percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiTorihiki7_8percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiTorihiki7_8percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKamotsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKamotsuTotalNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKamotsu3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKamotsu3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKamotsu4percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu4percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKamotsu4percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu4percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKamotsu6_3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKamotsu6_3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKamotsu6_24percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_24percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKamotsu6_24percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu6_24percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKamotsu7_8percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu7_8percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKamotsu7_8percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiKamotsu7_8percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireTotalNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiireTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireTotalNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiireTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiire3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiire3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiire4percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire4percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiire4percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire4percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiire6_3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiire6_3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiire6_24percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_24percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiire6_24percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire6_24percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiire7_8percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire7_8percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiire7_8percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KazeiShiire7_8percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireTotalNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireTotalNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiireTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiire6_3percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_3percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiire6_3percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_3percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiire6_24percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_24percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiire6_24percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire6_24percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiire7_8percentNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire7_8percentColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiire7_8percentNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.TokuteiKazeiShiire7_8percentColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageShiireKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.UriageShiireKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageShiireKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.UriageShiireKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.HyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.NameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiHyojiNameHNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.ShiteiHyojiNameHColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiHyojiNameHNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.ShiteiHyojiNameHColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameKakkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.NameKakkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameKakkoKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.NameKakkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.KasenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.KasenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiKamokuKbnNull()
            Me(Me.tableC_ZaiShKamokuShukeiMeisai.GokeiKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiShKamokuShukeiMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiShKamokuShukeiMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiShKamokuShukeiMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiShKamokuShukeiMeisaiRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiShKamokuShukeiMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShKamokuShukeiMeisaiRowChangeEvent)
End Class
