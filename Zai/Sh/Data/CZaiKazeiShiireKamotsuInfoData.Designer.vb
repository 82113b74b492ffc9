Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKazeiShiireKamotsuInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiKazeiShiireKamotsuInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiKazeiShiireKamotsuInfoData"
    
    Private tableC_ZaiKazeiShiireKamotsuInfo As C_ZaiKazeiShiireKamotsuInfoDataTable
    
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
            If (Not (ds.Tables("C_ZaiKazeiShiireKamotsuInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKazeiShiireKamotsuInfoDataTable(ds.Tables("C_ZaiKazeiShiireKamotsuInfo")))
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
    Public ReadOnly Property C_ZaiKazeiShiireKamotsuInfo() As C_ZaiKazeiShiireKamotsuInfoDataTable
        Get
            Return Me.tableC_ZaiKazeiShiireKamotsuInfo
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
        Dim cln As CZaiKazeiShiireKamotsuInfoData = CType(MyBase.Clone,CZaiKazeiShiireKamotsuInfoData)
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
            If (Not (ds.Tables("C_ZaiKazeiShiireKamotsuInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKazeiShiireKamotsuInfoDataTable(ds.Tables("C_ZaiKazeiShiireKamotsuInfo")))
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
        Me.tableC_ZaiKazeiShiireKamotsuInfo = CType(MyBase.Tables("C_ZaiKazeiShiireKamotsuInfo"),C_ZaiKazeiShiireKamotsuInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiKazeiShiireKamotsuInfo) Is Nothing) Then
                Me.tableC_ZaiKazeiShiireKamotsuInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiKazeiShiireKamotsuInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiKazeiShiireKamotsuInfo = New C_ZaiKazeiShiireKamotsuInfoDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKazeiShiireKamotsuInfo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKazeiShiireKamotsuInfo() As Boolean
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
        Dim ds As CZaiKazeiShiireKamotsuInfoData = New CZaiKazeiShiireKamotsuInfoData()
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
    Public Delegate Sub C_ZaiKazeiShiireKamotsuInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKazeiShiireKamotsuInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiKazeiShiireKamotsuInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKazeiShiireKamotsuInfoRow)
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnShiireKamotsuKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsu As Global.System.Data.DataColumn
        
        Private columnNationalTexRate As Global.System.Data.DataColumn
        
        Private columnIsReducedTax As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKingakuKazei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingakuKazei As Global.System.Data.DataColumn
        
        Private columnShohizeigakutoKazei As Global.System.Data.DataColumn
        
        Private columnKojoShohizeigakuKazei As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKingakuHiKazei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingakuHiKazei As Global.System.Data.DataColumn
        
        Private columnShohizeigakutoHiKazei As Global.System.Data.DataColumn
        
        Private columnKojoShohizeigakuHiKazei As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnShohizeigakuto As Global.System.Data.DataColumn
        
        Private columnKojoShohizeigaku As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazei As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuHiKazei As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagaku As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazei As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazei As Global.System.Data.DataColumn
        
        Private columnShohizeigaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRitsu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKazeiShiireKamotsuInfo"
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
        Public ReadOnly Property GyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiireKamotsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiireKamotsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalTexRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalTexRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReducedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReducedTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKingakuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingakuKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingakuKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakutoKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakutoKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShohizeigakuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShohizeigakuKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKingakuHiKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingakuHiKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuHiKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingakuHiKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakutoHiKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakutoHiKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShohizeigakuHiKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShohizeigakuHiKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShohizeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShohizeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTaikagakuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaikagakuKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTaikagakuHiKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaikagakuHiKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTaikagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaikagaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuHiKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuHiKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRitsu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKazeiShiireKamotsuInfoRow
            Get
                Return CType(Me.Rows(index),C_ZaiKazeiShiireKamotsuInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKazeiShiireKamotsuInfoRowChanging As C_ZaiKazeiShiireKamotsuInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKazeiShiireKamotsuInfoRowChanged As C_ZaiKazeiShiireKamotsuInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKazeiShiireKamotsuInfoRowDeleting As C_ZaiKazeiShiireKamotsuInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKazeiShiireKamotsuInfoRowDeleted As C_ZaiKazeiShiireKamotsuInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKazeiShiireKamotsuInfoRow(ByVal row As C_ZaiKazeiShiireKamotsuInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKazeiShiireKamotsuInfoRow(ByVal GyoKbn As Integer, ByVal ShiireKamotsuKbn As Integer, ByVal ZeiritsuKbn As String, ByVal Zeiritsu As Decimal, ByVal NationalTexRate As Decimal, ByVal IsReducedTax As Boolean, ByVal ZeinukiTorihikiKingakuKazei As Decimal, ByVal ZeikomiTorihikiKingakuKazei As Decimal, ByVal ShohizeigakutoKazei As Decimal, ByVal KojoShohizeigakuKazei As Decimal, ByVal ZeinukiTorihikiKingakuHiKazei As Decimal, ByVal ZeikomiTorihikiKingakuHiKazei As Decimal, ByVal ShohizeigakutoHiKazei As Decimal, ByVal KojoShohizeigakuHiKazei As Decimal, ByVal ZeinukiTorihikiKingaku As Decimal, ByVal ZeikomiTorihikiKingaku As Decimal, ByVal Shohizeigakuto As Decimal, ByVal KojoShohizeigaku As Decimal, ByVal ShiharaiTaikagakuKazei As Decimal, ByVal ShiharaiTaikagakuHiKazei As Decimal, ByVal ShiharaiTaikagaku As Decimal, ByVal ShohizeigakuKazei As Decimal, ByVal ShohizeigakuHiKazei As Decimal, ByVal Shohizeigaku As Decimal, ByVal KazeiUriageRitsu As Decimal) As C_ZaiKazeiShiireKamotsuInfoRow
            Dim rowC_ZaiKazeiShiireKamotsuInfoRow As C_ZaiKazeiShiireKamotsuInfoRow = CType(Me.NewRow,C_ZaiKazeiShiireKamotsuInfoRow)
            Dim columnValuesArray() As Object = New Object() {GyoKbn, ShiireKamotsuKbn, ZeiritsuKbn, Zeiritsu, NationalTexRate, IsReducedTax, ZeinukiTorihikiKingakuKazei, ZeikomiTorihikiKingakuKazei, ShohizeigakutoKazei, KojoShohizeigakuKazei, ZeinukiTorihikiKingakuHiKazei, ZeikomiTorihikiKingakuHiKazei, ShohizeigakutoHiKazei, KojoShohizeigakuHiKazei, ZeinukiTorihikiKingaku, ZeikomiTorihikiKingaku, Shohizeigakuto, KojoShohizeigaku, ShiharaiTaikagakuKazei, ShiharaiTaikagakuHiKazei, ShiharaiTaikagaku, ShohizeigakuKazei, ShohizeigakuHiKazei, Shohizeigaku, KazeiUriageRitsu}
            rowC_ZaiKazeiShiireKamotsuInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKazeiShiireKamotsuInfoRow)
            Return rowC_ZaiKazeiShiireKamotsuInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKazeiShiireKamotsuInfoDataTable = CType(MyBase.Clone,C_ZaiKazeiShiireKamotsuInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKazeiShiireKamotsuInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnShiireKamotsuKbn = MyBase.Columns("ShiireKamotsuKbn")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnZeiritsu = MyBase.Columns("Zeiritsu")
            Me.columnNationalTexRate = MyBase.Columns("NationalTexRate")
            Me.columnIsReducedTax = MyBase.Columns("IsReducedTax")
            Me.columnZeinukiTorihikiKingakuKazei = MyBase.Columns("ZeinukiTorihikiKingakuKazei")
            Me.columnZeikomiTorihikiKingakuKazei = MyBase.Columns("ZeikomiTorihikiKingakuKazei")
            Me.columnShohizeigakutoKazei = MyBase.Columns("ShohizeigakutoKazei")
            Me.columnKojoShohizeigakuKazei = MyBase.Columns("KojoShohizeigakuKazei")
            Me.columnZeinukiTorihikiKingakuHiKazei = MyBase.Columns("ZeinukiTorihikiKingakuHiKazei")
            Me.columnZeikomiTorihikiKingakuHiKazei = MyBase.Columns("ZeikomiTorihikiKingakuHiKazei")
            Me.columnShohizeigakutoHiKazei = MyBase.Columns("ShohizeigakutoHiKazei")
            Me.columnKojoShohizeigakuHiKazei = MyBase.Columns("KojoShohizeigakuHiKazei")
            Me.columnZeinukiTorihikiKingaku = MyBase.Columns("ZeinukiTorihikiKingaku")
            Me.columnZeikomiTorihikiKingaku = MyBase.Columns("ZeikomiTorihikiKingaku")
            Me.columnShohizeigakuto = MyBase.Columns("Shohizeigakuto")
            Me.columnKojoShohizeigaku = MyBase.Columns("KojoShohizeigaku")
            Me.columnShiharaiTaikagakuKazei = MyBase.Columns("ShiharaiTaikagakuKazei")
            Me.columnShiharaiTaikagakuHiKazei = MyBase.Columns("ShiharaiTaikagakuHiKazei")
            Me.columnShiharaiTaikagaku = MyBase.Columns("ShiharaiTaikagaku")
            Me.columnShohizeigakuKazei = MyBase.Columns("ShohizeigakuKazei")
            Me.columnShohizeigakuHiKazei = MyBase.Columns("ShohizeigakuHiKazei")
            Me.columnShohizeigaku = MyBase.Columns("Shohizeigaku")
            Me.columnKazeiUriageRitsu = MyBase.Columns("KazeiUriageRitsu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnShiireKamotsuKbn = New Global.System.Data.DataColumn("ShiireKamotsuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKamotsuKbn)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsu)
            Me.columnNationalTexRate = New Global.System.Data.DataColumn("NationalTexRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalTexRate)
            Me.columnIsReducedTax = New Global.System.Data.DataColumn("IsReducedTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReducedTax)
            Me.columnZeinukiTorihikiKingakuKazei = New Global.System.Data.DataColumn("ZeinukiTorihikiKingakuKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingakuKazei)
            Me.columnZeikomiTorihikiKingakuKazei = New Global.System.Data.DataColumn("ZeikomiTorihikiKingakuKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingakuKazei)
            Me.columnShohizeigakutoKazei = New Global.System.Data.DataColumn("ShohizeigakutoKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakutoKazei)
            Me.columnKojoShohizeigakuKazei = New Global.System.Data.DataColumn("KojoShohizeigakuKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShohizeigakuKazei)
            Me.columnZeinukiTorihikiKingakuHiKazei = New Global.System.Data.DataColumn("ZeinukiTorihikiKingakuHiKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingakuHiKazei)
            Me.columnZeikomiTorihikiKingakuHiKazei = New Global.System.Data.DataColumn("ZeikomiTorihikiKingakuHiKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingakuHiKazei)
            Me.columnShohizeigakutoHiKazei = New Global.System.Data.DataColumn("ShohizeigakutoHiKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakutoHiKazei)
            Me.columnKojoShohizeigakuHiKazei = New Global.System.Data.DataColumn("KojoShohizeigakuHiKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShohizeigakuHiKazei)
            Me.columnZeinukiTorihikiKingaku = New Global.System.Data.DataColumn("ZeinukiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingaku)
            Me.columnZeikomiTorihikiKingaku = New Global.System.Data.DataColumn("ZeikomiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingaku)
            Me.columnShohizeigakuto = New Global.System.Data.DataColumn("Shohizeigakuto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuto)
            Me.columnKojoShohizeigaku = New Global.System.Data.DataColumn("KojoShohizeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShohizeigaku)
            Me.columnShiharaiTaikagakuKazei = New Global.System.Data.DataColumn("ShiharaiTaikagakuKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaikagakuKazei)
            Me.columnShiharaiTaikagakuHiKazei = New Global.System.Data.DataColumn("ShiharaiTaikagakuHiKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaikagakuHiKazei)
            Me.columnShiharaiTaikagaku = New Global.System.Data.DataColumn("ShiharaiTaikagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaikagaku)
            Me.columnShohizeigakuKazei = New Global.System.Data.DataColumn("ShohizeigakuKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuKazei)
            Me.columnShohizeigakuHiKazei = New Global.System.Data.DataColumn("ShohizeigakuHiKazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuHiKazei)
            Me.columnShohizeigaku = New Global.System.Data.DataColumn("Shohizeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigaku)
            Me.columnKazeiUriageRitsu = New Global.System.Data.DataColumn("KazeiUriageRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRitsu)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKazeiShiireKamotsuInfoRow() As C_ZaiKazeiShiireKamotsuInfoRow
            Return CType(Me.NewRow,C_ZaiKazeiShiireKamotsuInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKazeiShiireKamotsuInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKazeiShiireKamotsuInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKazeiShiireKamotsuInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKazeiShiireKamotsuInfoRowChanged(Me, New C_ZaiKazeiShiireKamotsuInfoRowChangeEvent(CType(e.Row,C_ZaiKazeiShiireKamotsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKazeiShiireKamotsuInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKazeiShiireKamotsuInfoRowChanging(Me, New C_ZaiKazeiShiireKamotsuInfoRowChangeEvent(CType(e.Row,C_ZaiKazeiShiireKamotsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKazeiShiireKamotsuInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKazeiShiireKamotsuInfoRowDeleted(Me, New C_ZaiKazeiShiireKamotsuInfoRowChangeEvent(CType(e.Row,C_ZaiKazeiShiireKamotsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKazeiShiireKamotsuInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKazeiShiireKamotsuInfoRowDeleting(Me, New C_ZaiKazeiShiireKamotsuInfoRowChangeEvent(CType(e.Row,C_ZaiKazeiShiireKamotsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKazeiShiireKamotsuInfoRow(ByVal row As C_ZaiKazeiShiireKamotsuInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKazeiShiireKamotsuInfoData = New CZaiKazeiShiireKamotsuInfoData()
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
            attribute2.FixedValue = "C_ZaiKazeiShiireKamotsuInfoDataTable"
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
    Public Class C_ZaiKazeiShiireKamotsuInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKazeiShiireKamotsuInfo As C_ZaiKazeiShiireKamotsuInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKazeiShiireKamotsuInfo = CType(Me.Table,C_ZaiKazeiShiireKamotsuInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiireKamotsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiireKamotsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiireKamotsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiireKamotsuKbn() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiireKamotsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShiireKamotsuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiireKamotsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeiritsuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeiritsu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'Zeiritsu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNationalTexRate() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.NationalTexRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NationalTexRate() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.NationalTexRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'NationalTexRate' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsReducedTax() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.IsReducedTaxColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsReducedTax() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.IsReducedTaxColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'IsReducedTax' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingakuKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKingakuKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeinukiTorihikiKingakuKazei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingakuKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingakuKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeikomiTorihikiKingakuKazei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakutoKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakutoKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShohizeigakutoKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShohizeigakuKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShohizeigakuKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'KojoShohizeigakuKazei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingakuHiKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuHiKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKingakuHiKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuHiKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeinukiTorihikiKingakuHiKazei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingakuHiKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuHiKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingakuHiKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuHiKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeikomiTorihikiKingakuHiKaz"& _ 
                            "ei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakutoHiKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoHiKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakutoHiKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoHiKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShohizeigakutoHiKazei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShohizeigakuHiKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuHiKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShohizeigakuHiKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuHiKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'KojoShohizeigakuHiKazei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKingaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeinukiTorihikiKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ZeikomiTorihikiKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuto() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizeigakuto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'Shohizeigakuto' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShohizeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'KojoShohizeigaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShiharaiTaikagakuKazei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuHiKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuHiKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuHiKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuHiKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShiharaiTaikagakuHiKazei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagaku() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShiharaiTaikagaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShohizeigakuKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazei() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuHiKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuHiKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'ShohizeigakuHiKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuHiKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'Shohizeigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KazeiUriageRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KazeiUriageRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRitsu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KazeiUriageRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKazeiShiireKamotsuInfo' にある列 'KazeiUriageRitsu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KazeiUriageRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiireKamotsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiireKamotsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiireKamotsuKbnNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiireKamotsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuKbnNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalTexRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.NationalTexRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalTexRateNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.NationalTexRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsReducedTaxNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.IsReducedTaxColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsReducedTaxNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.IsReducedTaxColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakutoKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakutoKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShohizeigakuKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShohizeigakuKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuHiKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuHiKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuHiKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuHiKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuHiKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuHiKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuHiKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuHiKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakutoHiKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoHiKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakutoHiKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoHiKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShohizeigakuHiKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuHiKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShohizeigakuHiKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuHiKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeinukiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ZeikomiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakutoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakutoNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakutoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShohizeigakuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KojoShohizeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTaikagakuKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTaikagakuKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTaikagakuHiKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuHiKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTaikagakuHiKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuHiKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTaikagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTaikagakuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShiharaiTaikagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuHiKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuHiKazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuHiKazeiNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuHiKazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.ShohizeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKazeiShiireKamotsuInfo.KazeiUriageRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageRitsuNull()
            Me(Me.tableC_ZaiKazeiShiireKamotsuInfo.KazeiUriageRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKazeiShiireKamotsuInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiKazeiShiireKamotsuInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKazeiShiireKamotsuInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKazeiShiireKamotsuInfoRow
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
