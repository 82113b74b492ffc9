Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''CmmKomonsakiEarlyShohizeiInfo の強く型指定されたデータセットを表します。
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CmmKomonsakiEarlyShohizeiInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CmmKomonsakiEarlyShohizeiInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CmmKomonsakiEarlyShohizeiInfoData"
    
    Private tableM_CmmKomonsakiEarlyShohizeiInfo As M_CmmKomonsakiEarlyShohizeiInfoDataTable
    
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
            If (Not (ds.Tables("M_CmmKomonsakiEarlyShohizeiInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_CmmKomonsakiEarlyShohizeiInfoDataTable(ds.Tables("M_CmmKomonsakiEarlyShohizeiInfo")))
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
    Public ReadOnly Property M_CmmKomonsakiEarlyShohizeiInfo() As M_CmmKomonsakiEarlyShohizeiInfoDataTable
        Get
            Return Me.tableM_CmmKomonsakiEarlyShohizeiInfo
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
        Dim cln As CmmKomonsakiEarlyShohizeiInfoData = CType(MyBase.Clone,CmmKomonsakiEarlyShohizeiInfoData)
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
            If (Not (ds.Tables("M_CmmKomonsakiEarlyShohizeiInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_CmmKomonsakiEarlyShohizeiInfoDataTable(ds.Tables("M_CmmKomonsakiEarlyShohizeiInfo")))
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
        Me.tableM_CmmKomonsakiEarlyShohizeiInfo = CType(MyBase.Tables("M_CmmKomonsakiEarlyShohizeiInfo"),M_CmmKomonsakiEarlyShohizeiInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmKomonsakiEarlyShohizeiInfo) Is Nothing) Then
                Me.tableM_CmmKomonsakiEarlyShohizeiInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CmmKomonsakiEarlyShohizeiInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmKomonsakiEarlyShohizeiInfo = New M_CmmKomonsakiEarlyShohizeiInfoDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiEarlyShohizeiInfo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_CmmKomonsakiEarlyShohizeiInfo() As Boolean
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
        Dim ds As CmmKomonsakiEarlyShohizeiInfoData = New CmmKomonsakiEarlyShohizeiInfoData()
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
    Public Delegate Sub M_CmmKomonsakiEarlyShohizeiInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_CmmKomonsakiEarlyShohizeiInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_CmmKomonsakiEarlyShohizeiInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiEarlyShohizeiInfoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnApplyDate As Global.System.Data.DataColumn
        
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        Private columnShohizeiShoriHoho As Global.System.Data.DataColumn
        
        Private columnShirekojoAnbunKbn As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHasuShori As Global.System.Data.DataColumn
        
        Private columnJigyobunruiKbn As Global.System.Data.DataColumn
        
        Private columnJigyoKbn1 As Global.System.Data.DataColumn
        
        Private columnJigyoName1 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn2 As Global.System.Data.DataColumn
        
        Private columnJigyoName2 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn3 As Global.System.Data.DataColumn
        
        Private columnJigyoName3 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn4 As Global.System.Data.DataColumn
        
        Private columnJigyoName4 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn5 As Global.System.Data.DataColumn
        
        Private columnJigyoName5 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn6 As Global.System.Data.DataColumn
        
        Private columnJigyoName6 As Global.System.Data.DataColumn
        
        Private columnJunzuruWariai As Global.System.Data.DataColumn
        
        Private columnMenzeiShohizeiCalcKbn As Global.System.Data.DataColumn
        
        Private columnJigyobunruiHohoKbn As Global.System.Data.DataColumn
        
        Private columnDirectDebitKbn As Global.System.Data.DataColumn
        
        Private columnShohizeiCalcMethodKbn As Global.System.Data.DataColumn
        
        Private columnShiwakeKazeiCheckLevelKbn As Global.System.Data.DataColumn
        
        Private columnNenIkkatsuKeisanHoho As Global.System.Data.DataColumn
        
        Private columnNenIkkatsuKeisanType As Global.System.Data.DataColumn
        
        Private columnUseBeforeTermNewTax As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiEarlyShohizeiInfo"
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
        Public ReadOnly Property ApplyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplyDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiShoriHohoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiShoriHoho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShirekojoAnbunKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShirekojoAnbunKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuHasuShoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuHasuShori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyobunruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyobunruiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JunzuruWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunzuruWariai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MenzeiShohizeiCalcKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenzeiShohizeiCalcKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyobunruiHohoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyobunruiHohoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DirectDebitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectDebitKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiCalcMethodKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiCalcMethodKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiwakeKazeiCheckLevelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiwakeKazeiCheckLevelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenIkkatsuKeisanHohoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenIkkatsuKeisanHoho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenIkkatsuKeisanTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenIkkatsuKeisanType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseBeforeTermNewTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseBeforeTermNewTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiEarlyShohizeiInfoRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiEarlyShohizeiInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmKomonsakiEarlyShohizeiInfoRowChanging As M_CmmKomonsakiEarlyShohizeiInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmKomonsakiEarlyShohizeiInfoRowChanged As M_CmmKomonsakiEarlyShohizeiInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmKomonsakiEarlyShohizeiInfoRowDeleting As M_CmmKomonsakiEarlyShohizeiInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmKomonsakiEarlyShohizeiInfoRowDeleted As M_CmmKomonsakiEarlyShohizeiInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_CmmKomonsakiEarlyShohizeiInfoRow(ByVal row As M_CmmKomonsakiEarlyShohizeiInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_CmmKomonsakiEarlyShohizeiInfoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ApplyDate As Date,  _
                    ByVal KazeiKbn As String,  _
                    ByVal ShohizeiShoriHoho As String,  _
                    ByVal ShirekojoAnbunKbn As Boolean,  _
                    ByVal ShohizeigakuHasuShori As String,  _
                    ByVal JigyobunruiKbn As Boolean,  _
                    ByVal JigyoKbn1 As Boolean,  _
                    ByVal JigyoName1 As String,  _
                    ByVal JigyoKbn2 As Boolean,  _
                    ByVal JigyoName2 As String,  _
                    ByVal JigyoKbn3 As Boolean,  _
                    ByVal JigyoName3 As String,  _
                    ByVal JigyoKbn4 As Boolean,  _
                    ByVal JigyoName4 As String,  _
                    ByVal JigyoKbn5 As Boolean,  _
                    ByVal JigyoName5 As String,  _
                    ByVal JigyoKbn6 As Boolean,  _
                    ByVal JigyoName6 As String,  _
                    ByVal JunzuruWariai As Decimal,  _
                    ByVal MenzeiShohizeiCalcKbn As Boolean,  _
                    ByVal JigyobunruiHohoKbn As String,  _
                    ByVal DirectDebitKbn As String,  _
                    ByVal ShohizeiCalcMethodKbn As String,  _
                    ByVal ShiwakeKazeiCheckLevelKbn As String,  _
                    ByVal NenIkkatsuKeisanHoho As Boolean,  _
                    ByVal NenIkkatsuKeisanType As Boolean,  _
                    ByVal UseBeforeTermNewTax As Integer,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_CmmKomonsakiEarlyShohizeiInfoRow
            Dim rowM_CmmKomonsakiEarlyShohizeiInfoRow As M_CmmKomonsakiEarlyShohizeiInfoRow = CType(Me.NewRow,M_CmmKomonsakiEarlyShohizeiInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ApplyDate, KazeiKbn, ShohizeiShoriHoho, ShirekojoAnbunKbn, ShohizeigakuHasuShori, JigyobunruiKbn, JigyoKbn1, JigyoName1, JigyoKbn2, JigyoName2, JigyoKbn3, JigyoName3, JigyoKbn4, JigyoName4, JigyoKbn5, JigyoName5, JigyoKbn6, JigyoName6, JunzuruWariai, MenzeiShohizeiCalcKbn, JigyobunruiHohoKbn, DirectDebitKbn, ShohizeiCalcMethodKbn, ShiwakeKazeiCheckLevelKbn, NenIkkatsuKeisanHoho, NenIkkatsuKeisanType, UseBeforeTermNewTax, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_CmmKomonsakiEarlyShohizeiInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_CmmKomonsakiEarlyShohizeiInfoRow)
            Return rowM_CmmKomonsakiEarlyShohizeiInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDApplyDate(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ApplyDate As Date) As M_CmmKomonsakiEarlyShohizeiInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, ApplyDate}),M_CmmKomonsakiEarlyShohizeiInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiEarlyShohizeiInfoDataTable = CType(MyBase.Clone,M_CmmKomonsakiEarlyShohizeiInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiEarlyShohizeiInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnApplyDate = MyBase.Columns("ApplyDate")
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnShohizeiShoriHoho = MyBase.Columns("ShohizeiShoriHoho")
            Me.columnShirekojoAnbunKbn = MyBase.Columns("ShirekojoAnbunKbn")
            Me.columnShohizeigakuHasuShori = MyBase.Columns("ShohizeigakuHasuShori")
            Me.columnJigyobunruiKbn = MyBase.Columns("JigyobunruiKbn")
            Me.columnJigyoKbn1 = MyBase.Columns("JigyoKbn1")
            Me.columnJigyoName1 = MyBase.Columns("JigyoName1")
            Me.columnJigyoKbn2 = MyBase.Columns("JigyoKbn2")
            Me.columnJigyoName2 = MyBase.Columns("JigyoName2")
            Me.columnJigyoKbn3 = MyBase.Columns("JigyoKbn3")
            Me.columnJigyoName3 = MyBase.Columns("JigyoName3")
            Me.columnJigyoKbn4 = MyBase.Columns("JigyoKbn4")
            Me.columnJigyoName4 = MyBase.Columns("JigyoName4")
            Me.columnJigyoKbn5 = MyBase.Columns("JigyoKbn5")
            Me.columnJigyoName5 = MyBase.Columns("JigyoName5")
            Me.columnJigyoKbn6 = MyBase.Columns("JigyoKbn6")
            Me.columnJigyoName6 = MyBase.Columns("JigyoName6")
            Me.columnJunzuruWariai = MyBase.Columns("JunzuruWariai")
            Me.columnMenzeiShohizeiCalcKbn = MyBase.Columns("MenzeiShohizeiCalcKbn")
            Me.columnJigyobunruiHohoKbn = MyBase.Columns("JigyobunruiHohoKbn")
            Me.columnDirectDebitKbn = MyBase.Columns("DirectDebitKbn")
            Me.columnShohizeiCalcMethodKbn = MyBase.Columns("ShohizeiCalcMethodKbn")
            Me.columnShiwakeKazeiCheckLevelKbn = MyBase.Columns("ShiwakeKazeiCheckLevelKbn")
            Me.columnNenIkkatsuKeisanHoho = MyBase.Columns("NenIkkatsuKeisanHoho")
            Me.columnNenIkkatsuKeisanType = MyBase.Columns("NenIkkatsuKeisanType")
            Me.columnUseBeforeTermNewTax = MyBase.Columns("UseBeforeTermNewTax")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnApplyDate = New Global.System.Data.DataColumn("ApplyDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyDate)
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            Me.columnShohizeiShoriHoho = New Global.System.Data.DataColumn("ShohizeiShoriHoho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiShoriHoho)
            Me.columnShirekojoAnbunKbn = New Global.System.Data.DataColumn("ShirekojoAnbunKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShirekojoAnbunKbn)
            Me.columnShohizeigakuHasuShori = New Global.System.Data.DataColumn("ShohizeigakuHasuShori", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuHasuShori)
            Me.columnJigyobunruiKbn = New Global.System.Data.DataColumn("JigyobunruiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyobunruiKbn)
            Me.columnJigyoKbn1 = New Global.System.Data.DataColumn("JigyoKbn1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn1)
            Me.columnJigyoName1 = New Global.System.Data.DataColumn("JigyoName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName1)
            Me.columnJigyoKbn2 = New Global.System.Data.DataColumn("JigyoKbn2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn2)
            Me.columnJigyoName2 = New Global.System.Data.DataColumn("JigyoName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName2)
            Me.columnJigyoKbn3 = New Global.System.Data.DataColumn("JigyoKbn3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn3)
            Me.columnJigyoName3 = New Global.System.Data.DataColumn("JigyoName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName3)
            Me.columnJigyoKbn4 = New Global.System.Data.DataColumn("JigyoKbn4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn4)
            Me.columnJigyoName4 = New Global.System.Data.DataColumn("JigyoName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName4)
            Me.columnJigyoKbn5 = New Global.System.Data.DataColumn("JigyoKbn5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn5)
            Me.columnJigyoName5 = New Global.System.Data.DataColumn("JigyoName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName5)
            Me.columnJigyoKbn6 = New Global.System.Data.DataColumn("JigyoKbn6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn6)
            Me.columnJigyoName6 = New Global.System.Data.DataColumn("JigyoName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName6)
            Me.columnJunzuruWariai = New Global.System.Data.DataColumn("JunzuruWariai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunzuruWariai)
            Me.columnMenzeiShohizeiCalcKbn = New Global.System.Data.DataColumn("MenzeiShohizeiCalcKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenzeiShohizeiCalcKbn)
            Me.columnJigyobunruiHohoKbn = New Global.System.Data.DataColumn("JigyobunruiHohoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyobunruiHohoKbn)
            Me.columnDirectDebitKbn = New Global.System.Data.DataColumn("DirectDebitKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectDebitKbn)
            Me.columnShohizeiCalcMethodKbn = New Global.System.Data.DataColumn("ShohizeiCalcMethodKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiCalcMethodKbn)
            Me.columnShiwakeKazeiCheckLevelKbn = New Global.System.Data.DataColumn("ShiwakeKazeiCheckLevelKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiwakeKazeiCheckLevelKbn)
            Me.columnNenIkkatsuKeisanHoho = New Global.System.Data.DataColumn("NenIkkatsuKeisanHoho", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenIkkatsuKeisanHoho)
            Me.columnNenIkkatsuKeisanType = New Global.System.Data.DataColumn("NenIkkatsuKeisanType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenIkkatsuKeisanType)
            Me.columnUseBeforeTermNewTax = New Global.System.Data.DataColumn("UseBeforeTermNewTax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseBeforeTermNewTax)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnApplyDate}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnApplyDate.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_CmmKomonsakiEarlyShohizeiInfoRow() As M_CmmKomonsakiEarlyShohizeiInfoRow
            Return CType(Me.NewRow,M_CmmKomonsakiEarlyShohizeiInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiEarlyShohizeiInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiEarlyShohizeiInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_CmmKomonsakiEarlyShohizeiInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiEarlyShohizeiInfoRowChanged(Me, New M_CmmKomonsakiEarlyShohizeiInfoRowChangeEvent(CType(e.Row,M_CmmKomonsakiEarlyShohizeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_CmmKomonsakiEarlyShohizeiInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiEarlyShohizeiInfoRowChanging(Me, New M_CmmKomonsakiEarlyShohizeiInfoRowChangeEvent(CType(e.Row,M_CmmKomonsakiEarlyShohizeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_CmmKomonsakiEarlyShohizeiInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiEarlyShohizeiInfoRowDeleted(Me, New M_CmmKomonsakiEarlyShohizeiInfoRowChangeEvent(CType(e.Row,M_CmmKomonsakiEarlyShohizeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_CmmKomonsakiEarlyShohizeiInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_CmmKomonsakiEarlyShohizeiInfoRowDeleting(Me, New M_CmmKomonsakiEarlyShohizeiInfoRowChangeEvent(CType(e.Row,M_CmmKomonsakiEarlyShohizeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_CmmKomonsakiEarlyShohizeiInfoRow(ByVal row As M_CmmKomonsakiEarlyShohizeiInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CmmKomonsakiEarlyShohizeiInfoData = New CmmKomonsakiEarlyShohizeiInfoData()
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
            attribute2.FixedValue = "M_CmmKomonsakiEarlyShohizeiInfoDataTable"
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
    Public Class M_CmmKomonsakiEarlyShohizeiInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_CmmKomonsakiEarlyShohizeiInfo As M_CmmKomonsakiEarlyShohizeiInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiEarlyShohizeiInfo = CType(Me.Table,M_CmmKomonsakiEarlyShohizeiInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NApplyDate() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ApplyDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ApplyDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ApplyDate() As Date
            Get
                Return CType(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ApplyDateColumn.ColumnName),Date)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ApplyDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.KazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.KazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'KazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiShoriHoho() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiShoriHohoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiShoriHohoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiShoriHoho() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiShoriHohoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'ShohizeiShoriHoho' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiShoriHohoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShirekojoAnbunKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShirekojoAnbunKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShirekojoAnbunKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShirekojoAnbunKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShirekojoAnbunKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'ShirekojoAnbunKbn' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShirekojoAnbunKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHasuShori() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeigakuHasuShoriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeigakuHasuShoriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHasuShori() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeigakuHasuShoriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'ShohizeigakuHasuShori' の値は " & _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeigakuHasuShoriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyobunruiKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyobunruiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyobunruiKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn1() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoKbn1' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoName1' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn2() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoKbn2' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoName2' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn3() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn3() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoKbn3' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName3() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoName3' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn4() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn4() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoKbn4' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName4() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoName4' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn5() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn5() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoKbn5' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName5() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoName5' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn6() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn6() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoKbn6' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName6() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyoName6' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJunzuruWariai() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JunzuruWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JunzuruWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JunzuruWariai() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JunzuruWariaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JunzuruWariai' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JunzuruWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMenzeiShohizeiCalcKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.MenzeiShohizeiCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.MenzeiShohizeiCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MenzeiShohizeiCalcKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.MenzeiShohizeiCalcKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'MenzeiShohizeiCalcKbn' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.MenzeiShohizeiCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyobunruiHohoKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiHohoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiHohoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyobunruiHohoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiHohoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'JigyobunruiHohoKbn' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiHohoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDirectDebitKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.DirectDebitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.DirectDebitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DirectDebitKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.DirectDebitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'DirectDebitKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.DirectDebitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiCalcMethodKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiCalcMethodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiCalcMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiCalcMethodKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiCalcMethodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'ShohizeiCalcMethodKbn' の値は " & _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiCalcMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeKazeiCheckLevelKbn() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeKazeiCheckLevelKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'ShiwakeKazeiCheckLevelKbn' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenIkkatsuKeisanHoho() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanHohoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanHohoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenIkkatsuKeisanHoho() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanHohoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'NenIkkatsuKeisanHoho' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanHohoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenIkkatsuKeisanType() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanTypeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanTypeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenIkkatsuKeisanType() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'NenIkkatsuKeisanType' の値は " & _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanTypeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUseBeforeTermNewTax() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.UseBeforeTermNewTaxColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.UseBeforeTermNewTaxColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UseBeforeTermNewTax() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.UseBeforeTermNewTaxColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'UseBeforeTermNewTax' の値は D" & _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.UseBeforeTermNewTaxColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'RowVersion' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'LastUpdateUserID' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEarlyShohizeiInfo' にある列 'LastUpdateTime' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.KazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.KazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiShoriHohoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiShoriHohoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiShoriHohoNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiShoriHohoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShirekojoAnbunKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShirekojoAnbunKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShirekojoAnbunKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShirekojoAnbunKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuHasuShoriNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeigakuHasuShoriColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuHasuShoriNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeigakuHasuShoriColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyobunruiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyobunruiKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbn1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbn1Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName1Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbn2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbn2Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName2Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbn3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbn3Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName3Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbn4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbn4Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName4Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbn5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbn5Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName5Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbn6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbn6Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoKbn6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName6Null()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyoName6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJunzuruWariaiNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JunzuruWariaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJunzuruWariaiNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JunzuruWariaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMenzeiShohizeiCalcKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.MenzeiShohizeiCalcKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMenzeiShohizeiCalcKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.MenzeiShohizeiCalcKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyobunruiHohoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiHohoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyobunruiHohoKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.JigyobunruiHohoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDirectDebitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.DirectDebitKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDirectDebitKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.DirectDebitKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiCalcMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiCalcMethodKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiCalcMethodKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShohizeiCalcMethodKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiwakeKazeiCheckLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiwakeKazeiCheckLevelKbnNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNenIkkatsuKeisanHohoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanHohoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNenIkkatsuKeisanHohoNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanHohoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNenIkkatsuKeisanTypeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanTypeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNenIkkatsuKeisanTypeNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.NenIkkatsuKeisanTypeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseBeforeTermNewTaxNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.UseBeforeTermNewTaxColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseBeforeTermNewTaxNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.UseBeforeTermNewTaxColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_CmmKomonsakiEarlyShohizeiInfo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_CmmKomonsakiEarlyShohizeiInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_CmmKomonsakiEarlyShohizeiInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_CmmKomonsakiEarlyShohizeiInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_CmmKomonsakiEarlyShohizeiInfoRow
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
