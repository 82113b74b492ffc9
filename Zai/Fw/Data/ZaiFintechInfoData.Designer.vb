Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiFintechInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiFintechInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiFintechInfoData"
    
    Private tableM_ZaiFintechInfo As M_ZaiFintechInfoDataTable
    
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
            If (Not (ds.Tables("M_ZaiFintechInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiFintechInfoDataTable(ds.Tables("M_ZaiFintechInfo")))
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
    Public ReadOnly Property M_ZaiFintechInfo() As M_ZaiFintechInfoDataTable
        Get
            Return Me.tableM_ZaiFintechInfo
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
        Dim cln As ZaiFintechInfoData = CType(MyBase.Clone,ZaiFintechInfoData)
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
            If (Not (ds.Tables("M_ZaiFintechInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiFintechInfoDataTable(ds.Tables("M_ZaiFintechInfo")))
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
        Me.tableM_ZaiFintechInfo = CType(MyBase.Tables("M_ZaiFintechInfo"),M_ZaiFintechInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiFintechInfo) Is Nothing) Then
                Me.tableM_ZaiFintechInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiFintechInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiFintechInfo = New M_ZaiFintechInfoDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiFintechInfo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiFintechInfo() As Boolean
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
        Dim ds As ZaiFintechInfoData = New ZaiFintechInfoData()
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
    Public Delegate Sub M_ZaiFintechInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiFintechInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiFintechInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiFintechInfoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnImageStorageType As Global.System.Data.DataColumn
        
        Private columnHideImageKbn As Global.System.Data.DataColumn
        
        Private columnReceiptKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnReceiptHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnReceiptAiteKamoku As Global.System.Data.DataColumn
        
        Private columnLinkageKbn As Global.System.Data.DataColumn
        
        Private columnWalletKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnWalletHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnBankAiteKamoku As Global.System.Data.DataColumn
        
        Private columnBankFileGenkinKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnBankFileGenkinHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnBankFileAiteKamoku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnIsImageWindow As Global.System.Data.DataColumn
        
        Private columnIsSeirekiInput As Global.System.Data.DataColumn
        
        Private columnIsAutoOCR As Global.System.Data.DataColumn
        
        Private columnIsKamokuCandidates As Global.System.Data.DataColumn
        
        Private columnIsKomonsakiLocalFolder As Global.System.Data.DataColumn
        
        Private columnKikanFromDefaultKbn As Global.System.Data.DataColumn
        
        Private columnKikanToDefaultKbn As Global.System.Data.DataColumn
        
        Private columnCreditDateKbn As Global.System.Data.DataColumn
        
        Private columnGuideDisplayKbn As Global.System.Data.DataColumn
        
        Private columnIsShihizeiFocus As Global.System.Data.DataColumn
        
        Private columnIsShogakuTokurei As Global.System.Data.DataColumn
        
        Private columnIsImageLock As Global.System.Data.DataColumn
        
        Private columnFiller1 As Global.System.Data.DataColumn
        
        Private columnFiller2 As Global.System.Data.DataColumn
        
        Private columnFiller3 As Global.System.Data.DataColumn
        
        Private columnFiller4 As Global.System.Data.DataColumn
        
        Private columnFiller5 As Global.System.Data.DataColumn
        
        Private columnFiller6 As Global.System.Data.DataColumn
        
        Private columnFiller7 As Global.System.Data.DataColumn
        
        Private columnFiller8 As Global.System.Data.DataColumn
        
        Private columnFiller9 As Global.System.Data.DataColumn
        
        Private columnSuitochoDenpyoNumbering As Global.System.Data.DataColumn
        
        Private columnUseNameMatch As Global.System.Data.DataColumn
        
        Private columnUseNameMatchTekiyo As Global.System.Data.DataColumn
        
        Private columnNameMatchKbn As Global.System.Data.DataColumn
        
        Private columnNameMatchThreshold1 As Global.System.Data.DataColumn
        
        Private columnNameMatchThreshold2 As Global.System.Data.DataColumn
        
        Private columnNameMatchThreshold3 As Global.System.Data.DataColumn
        
        Private columnNameMatchThreshold4 As Global.System.Data.DataColumn
        
        Private columnNameMatchTekiyoThreshold As Global.System.Data.DataColumn
        
        Private columnNameMatchJaccardThreshold As Global.System.Data.DataColumn
        
        Private columnFiller10 As Global.System.Data.DataColumn
        
        Private columnFiller11 As Global.System.Data.DataColumn
        
        Private columnFiller12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiFintechInfo"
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
        Public ReadOnly Property ImageStorageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageStorageType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HideImageKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHideImageKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiptKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiptHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiptAiteKamokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptAiteKamoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkageKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkageKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WalletKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWalletKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WalletHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWalletHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankAiteKamokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAiteKamoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankFileGenkinKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankFileGenkinKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankFileGenkinHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankFileGenkinHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankFileAiteKamokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankFileAiteKamoku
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsImageWindowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsImageWindow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsSeirekiInputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSeirekiInput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAutoOCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAutoOCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsKamokuCandidatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsKamokuCandidates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsKomonsakiLocalFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsKomonsakiLocalFolder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanFromDefaultKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanFromDefaultKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanToDefaultKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanToDefaultKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreditDateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditDateKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GuideDisplayKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuideDisplayKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShihizeiFocusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShihizeiFocus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsShogakuTokureiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShogakuTokurei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsImageLockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsImageLock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoDenpyoNumberingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoDenpyoNumbering
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseNameMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseNameMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseNameMatchTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseNameMatchTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchThreshold1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchThreshold1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchThreshold2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchThreshold2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchThreshold3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchThreshold3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchThreshold4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchThreshold4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchTekiyoThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchTekiyoThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameMatchJaccardThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameMatchJaccardThreshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiFintechInfoRow
            Get
                Return CType(Me.Rows(index),M_ZaiFintechInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiFintechInfoRowChanging As M_ZaiFintechInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiFintechInfoRowChanged As M_ZaiFintechInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiFintechInfoRowDeleting As M_ZaiFintechInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiFintechInfoRowDeleted As M_ZaiFintechInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiFintechInfoRow(ByVal row As M_ZaiFintechInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiFintechInfoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ImageStorageType As String,  _
                    ByVal HideImageKbn As Boolean,  _
                    ByVal ReceiptKamokuNaibuID As Integer,  _
                    ByVal ReceiptHojoNaibuID As Integer,  _
                    ByVal ReceiptAiteKamoku As String,  _
                    ByVal LinkageKbn As Boolean,  _
                    ByVal WalletKamokuNaibuID As Integer,  _
                    ByVal WalletHojoNaibuID As Integer,  _
                    ByVal BankAiteKamoku As String,  _
                    ByVal BankFileGenkinKamokuNaibuID As Integer,  _
                    ByVal BankFileGenkinHojoNaibuID As Integer,  _
                    ByVal BankFileAiteKamoku As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal IsImageWindow As Boolean,  _
                    ByVal IsSeirekiInput As Boolean,  _
                    ByVal IsAutoOCR As Boolean,  _
                    ByVal IsKamokuCandidates As Boolean,  _
                    ByVal IsKomonsakiLocalFolder As Boolean,  _
                    ByVal KikanFromDefaultKbn As Boolean,  _
                    ByVal KikanToDefaultKbn As Boolean,  _
                    ByVal CreditDateKbn As Boolean,  _
                    ByVal GuideDisplayKbn As Boolean,  _
                    ByVal IsShihizeiFocus As Boolean,  _
                    ByVal IsShogakuTokurei As Boolean,  _
                    ByVal IsImageLock As Boolean,  _
                    ByVal Filler1 As Boolean,  _
                    ByVal Filler2 As Boolean,  _
                    ByVal Filler3 As Boolean,  _
                    ByVal Filler4 As String,  _
                    ByVal Filler5 As String,  _
                    ByVal Filler6 As String,  _
                    ByVal Filler7 As Integer,  _
                    ByVal Filler8 As Integer,  _
                    ByVal Filler9 As Integer,  _
                    ByVal SuitochoDenpyoNumbering As Boolean,  _
                    ByVal UseNameMatch As Boolean,  _
                    ByVal UseNameMatchTekiyo As Boolean,  _
                    ByVal NameMatchKbn As String,  _
                    ByVal NameMatchThreshold1 As Integer,  _
                    ByVal NameMatchThreshold2 As Integer,  _
                    ByVal NameMatchThreshold3 As Integer,  _
                    ByVal NameMatchThreshold4 As Integer,  _
                    ByVal NameMatchTekiyoThreshold As Integer,  _
                    ByVal NameMatchJaccardThreshold As Integer,  _
                    ByVal Filler10 As Boolean,  _
                    ByVal Filler11 As Boolean,  _
                    ByVal Filler12 As Boolean) As M_ZaiFintechInfoRow
            Dim rowM_ZaiFintechInfoRow As M_ZaiFintechInfoRow = CType(Me.NewRow,M_ZaiFintechInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ImageStorageType, HideImageKbn, ReceiptKamokuNaibuID, ReceiptHojoNaibuID, ReceiptAiteKamoku, LinkageKbn, WalletKamokuNaibuID, WalletHojoNaibuID, BankAiteKamoku, BankFileGenkinKamokuNaibuID, BankFileGenkinHojoNaibuID, BankFileAiteKamoku, RowVersion, LastUpdateUserID, LastUpdateTime, IsImageWindow, IsSeirekiInput, IsAutoOCR, IsKamokuCandidates, IsKomonsakiLocalFolder, KikanFromDefaultKbn, KikanToDefaultKbn, CreditDateKbn, GuideDisplayKbn, IsShihizeiFocus, IsShogakuTokurei, IsImageLock, Filler1, Filler2, Filler3, Filler4, Filler5, Filler6, Filler7, Filler8, Filler9, SuitochoDenpyoNumbering, UseNameMatch, UseNameMatchTekiyo, NameMatchKbn, NameMatchThreshold1, NameMatchThreshold2, NameMatchThreshold3, NameMatchThreshold4, NameMatchTekiyoThreshold, NameMatchJaccardThreshold, Filler10, Filler11, Filler12}
            rowM_ZaiFintechInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiFintechInfoRow)
            Return rowM_ZaiFintechInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiFintechInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiFintechInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiFintechInfoDataTable = CType(MyBase.Clone,M_ZaiFintechInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiFintechInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnImageStorageType = MyBase.Columns("ImageStorageType")
            Me.columnHideImageKbn = MyBase.Columns("HideImageKbn")
            Me.columnReceiptKamokuNaibuID = MyBase.Columns("ReceiptKamokuNaibuID")
            Me.columnReceiptHojoNaibuID = MyBase.Columns("ReceiptHojoNaibuID")
            Me.columnReceiptAiteKamoku = MyBase.Columns("ReceiptAiteKamoku")
            Me.columnLinkageKbn = MyBase.Columns("LinkageKbn")
            Me.columnWalletKamokuNaibuID = MyBase.Columns("WalletKamokuNaibuID")
            Me.columnWalletHojoNaibuID = MyBase.Columns("WalletHojoNaibuID")
            Me.columnBankAiteKamoku = MyBase.Columns("BankAiteKamoku")
            Me.columnBankFileGenkinKamokuNaibuID = MyBase.Columns("BankFileGenkinKamokuNaibuID")
            Me.columnBankFileGenkinHojoNaibuID = MyBase.Columns("BankFileGenkinHojoNaibuID")
            Me.columnBankFileAiteKamoku = MyBase.Columns("BankFileAiteKamoku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnIsImageWindow = MyBase.Columns("IsImageWindow")
            Me.columnIsSeirekiInput = MyBase.Columns("IsSeirekiInput")
            Me.columnIsAutoOCR = MyBase.Columns("IsAutoOCR")
            Me.columnIsKamokuCandidates = MyBase.Columns("IsKamokuCandidates")
            Me.columnIsKomonsakiLocalFolder = MyBase.Columns("IsKomonsakiLocalFolder")
            Me.columnKikanFromDefaultKbn = MyBase.Columns("KikanFromDefaultKbn")
            Me.columnKikanToDefaultKbn = MyBase.Columns("KikanToDefaultKbn")
            Me.columnCreditDateKbn = MyBase.Columns("CreditDateKbn")
            Me.columnGuideDisplayKbn = MyBase.Columns("GuideDisplayKbn")
            Me.columnIsShihizeiFocus = MyBase.Columns("IsShihizeiFocus")
            Me.columnIsShogakuTokurei = MyBase.Columns("IsShogakuTokurei")
            Me.columnIsImageLock = MyBase.Columns("IsImageLock")
            Me.columnFiller1 = MyBase.Columns("Filler1")
            Me.columnFiller2 = MyBase.Columns("Filler2")
            Me.columnFiller3 = MyBase.Columns("Filler3")
            Me.columnFiller4 = MyBase.Columns("Filler4")
            Me.columnFiller5 = MyBase.Columns("Filler5")
            Me.columnFiller6 = MyBase.Columns("Filler6")
            Me.columnFiller7 = MyBase.Columns("Filler7")
            Me.columnFiller8 = MyBase.Columns("Filler8")
            Me.columnFiller9 = MyBase.Columns("Filler9")
            Me.columnSuitochoDenpyoNumbering = MyBase.Columns("SuitochoDenpyoNumbering")
            Me.columnUseNameMatch = MyBase.Columns("UseNameMatch")
            Me.columnUseNameMatchTekiyo = MyBase.Columns("UseNameMatchTekiyo")
            Me.columnNameMatchKbn = MyBase.Columns("NameMatchKbn")
            Me.columnNameMatchThreshold1 = MyBase.Columns("NameMatchThreshold1")
            Me.columnNameMatchThreshold2 = MyBase.Columns("NameMatchThreshold2")
            Me.columnNameMatchThreshold3 = MyBase.Columns("NameMatchThreshold3")
            Me.columnNameMatchThreshold4 = MyBase.Columns("NameMatchThreshold4")
            Me.columnNameMatchTekiyoThreshold = MyBase.Columns("NameMatchTekiyoThreshold")
            Me.columnNameMatchJaccardThreshold = MyBase.Columns("NameMatchJaccardThreshold")
            Me.columnFiller10 = MyBase.Columns("Filler10")
            Me.columnFiller11 = MyBase.Columns("Filler11")
            Me.columnFiller12 = MyBase.Columns("Filler12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnImageStorageType = New Global.System.Data.DataColumn("ImageStorageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageStorageType)
            Me.columnHideImageKbn = New Global.System.Data.DataColumn("HideImageKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHideImageKbn)
            Me.columnReceiptKamokuNaibuID = New Global.System.Data.DataColumn("ReceiptKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptKamokuNaibuID)
            Me.columnReceiptHojoNaibuID = New Global.System.Data.DataColumn("ReceiptHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptHojoNaibuID)
            Me.columnReceiptAiteKamoku = New Global.System.Data.DataColumn("ReceiptAiteKamoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptAiteKamoku)
            Me.columnLinkageKbn = New Global.System.Data.DataColumn("LinkageKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkageKbn)
            Me.columnWalletKamokuNaibuID = New Global.System.Data.DataColumn("WalletKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWalletKamokuNaibuID)
            Me.columnWalletHojoNaibuID = New Global.System.Data.DataColumn("WalletHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWalletHojoNaibuID)
            Me.columnBankAiteKamoku = New Global.System.Data.DataColumn("BankAiteKamoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAiteKamoku)
            Me.columnBankFileGenkinKamokuNaibuID = New Global.System.Data.DataColumn("BankFileGenkinKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankFileGenkinKamokuNaibuID)
            Me.columnBankFileGenkinHojoNaibuID = New Global.System.Data.DataColumn("BankFileGenkinHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankFileGenkinHojoNaibuID)
            Me.columnBankFileAiteKamoku = New Global.System.Data.DataColumn("BankFileAiteKamoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankFileAiteKamoku)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnIsImageWindow = New Global.System.Data.DataColumn("IsImageWindow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsImageWindow)
            Me.columnIsSeirekiInput = New Global.System.Data.DataColumn("IsSeirekiInput", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSeirekiInput)
            Me.columnIsAutoOCR = New Global.System.Data.DataColumn("IsAutoOCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAutoOCR)
            Me.columnIsKamokuCandidates = New Global.System.Data.DataColumn("IsKamokuCandidates", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsKamokuCandidates)
            Me.columnIsKomonsakiLocalFolder = New Global.System.Data.DataColumn("IsKomonsakiLocalFolder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsKomonsakiLocalFolder)
            Me.columnKikanFromDefaultKbn = New Global.System.Data.DataColumn("KikanFromDefaultKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanFromDefaultKbn)
            Me.columnKikanToDefaultKbn = New Global.System.Data.DataColumn("KikanToDefaultKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanToDefaultKbn)
            Me.columnCreditDateKbn = New Global.System.Data.DataColumn("CreditDateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditDateKbn)
            Me.columnGuideDisplayKbn = New Global.System.Data.DataColumn("GuideDisplayKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuideDisplayKbn)
            Me.columnIsShihizeiFocus = New Global.System.Data.DataColumn("IsShihizeiFocus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShihizeiFocus)
            Me.columnIsShogakuTokurei = New Global.System.Data.DataColumn("IsShogakuTokurei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShogakuTokurei)
            Me.columnIsImageLock = New Global.System.Data.DataColumn("IsImageLock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsImageLock)
            Me.columnFiller1 = New Global.System.Data.DataColumn("Filler1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller1)
            Me.columnFiller2 = New Global.System.Data.DataColumn("Filler2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller2)
            Me.columnFiller3 = New Global.System.Data.DataColumn("Filler3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller3)
            Me.columnFiller4 = New Global.System.Data.DataColumn("Filler4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller4)
            Me.columnFiller5 = New Global.System.Data.DataColumn("Filler5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller5)
            Me.columnFiller6 = New Global.System.Data.DataColumn("Filler6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller6)
            Me.columnFiller7 = New Global.System.Data.DataColumn("Filler7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller7)
            Me.columnFiller8 = New Global.System.Data.DataColumn("Filler8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller8)
            Me.columnFiller9 = New Global.System.Data.DataColumn("Filler9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller9)
            Me.columnSuitochoDenpyoNumbering = New Global.System.Data.DataColumn("SuitochoDenpyoNumbering", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoDenpyoNumbering)
            Me.columnUseNameMatch = New Global.System.Data.DataColumn("UseNameMatch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseNameMatch)
            Me.columnUseNameMatchTekiyo = New Global.System.Data.DataColumn("UseNameMatchTekiyo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseNameMatchTekiyo)
            Me.columnNameMatchKbn = New Global.System.Data.DataColumn("NameMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchKbn)
            Me.columnNameMatchThreshold1 = New Global.System.Data.DataColumn("NameMatchThreshold1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchThreshold1)
            Me.columnNameMatchThreshold2 = New Global.System.Data.DataColumn("NameMatchThreshold2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchThreshold2)
            Me.columnNameMatchThreshold3 = New Global.System.Data.DataColumn("NameMatchThreshold3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchThreshold3)
            Me.columnNameMatchThreshold4 = New Global.System.Data.DataColumn("NameMatchThreshold4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchThreshold4)
            Me.columnNameMatchTekiyoThreshold = New Global.System.Data.DataColumn("NameMatchTekiyoThreshold", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchTekiyoThreshold)
            Me.columnNameMatchJaccardThreshold = New Global.System.Data.DataColumn("NameMatchJaccardThreshold", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMatchJaccardThreshold)
            Me.columnFiller10 = New Global.System.Data.DataColumn("Filler10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller10)
            Me.columnFiller11 = New Global.System.Data.DataColumn("Filler11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller11)
            Me.columnFiller12 = New Global.System.Data.DataColumn("Filler12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiller12)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiFintechInfoRow() As M_ZaiFintechInfoRow
            Return CType(Me.NewRow,M_ZaiFintechInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiFintechInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiFintechInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiFintechInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiFintechInfoRowChanged(Me, New M_ZaiFintechInfoRowChangeEvent(CType(e.Row,M_ZaiFintechInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiFintechInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiFintechInfoRowChanging(Me, New M_ZaiFintechInfoRowChangeEvent(CType(e.Row,M_ZaiFintechInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiFintechInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiFintechInfoRowDeleted(Me, New M_ZaiFintechInfoRowChangeEvent(CType(e.Row,M_ZaiFintechInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiFintechInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiFintechInfoRowDeleting(Me, New M_ZaiFintechInfoRowChangeEvent(CType(e.Row,M_ZaiFintechInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiFintechInfoRow(ByVal row As M_ZaiFintechInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiFintechInfoData = New ZaiFintechInfoData()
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
            attribute2.FixedValue = "M_ZaiFintechInfoDataTable"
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
    Public Class M_ZaiFintechInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiFintechInfo As M_ZaiFintechInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiFintechInfo = CType(Me.Table,M_ZaiFintechInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事務所ID
        '''</summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''内部ID
        '''</summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NImageStorageType() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.ImageStorageTypeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ImageStorageTypeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ImageStorageType() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.ImageStorageTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'ImageStorageType' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ImageStorageTypeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHideImageKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.HideImageKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.HideImageKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''イメージを非表示にする
        '''</summary>
        Public Property HideImageKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.HideImageKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'HideImageKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.HideImageKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReceiptKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.ReceiptKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ReceiptKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReceiptKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.ReceiptKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'ReceiptKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ReceiptKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReceiptHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.ReceiptHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ReceiptHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReceiptHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.ReceiptHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'ReceiptHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ReceiptHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReceiptAiteKamoku() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.ReceiptAiteKamokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ReceiptAiteKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReceiptAiteKamoku() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.ReceiptAiteKamokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'ReceiptAiteKamoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.ReceiptAiteKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLinkageKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.LinkageKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.LinkageKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''リンケージ区分
        '''</summary>
        Public Property LinkageKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.LinkageKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'LinkageKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.LinkageKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWalletKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.WalletKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.WalletKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ウォレット科目内部ID
        '''</summary>
        Public Property WalletKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.WalletKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'WalletKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.WalletKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWalletHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.WalletHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.WalletHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ウォレット補助内部ID
        '''</summary>
        Public Property WalletHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.WalletHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'WalletHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.WalletHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankAiteKamoku() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.BankAiteKamokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankAiteKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankAiteKamoku() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.BankAiteKamokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'BankAiteKamoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankAiteKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankFileGenkinKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.BankFileGenkinKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankFileGenkinKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''銀行ファイル現金科目内部ID
        '''</summary>
        Public Property BankFileGenkinKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.BankFileGenkinKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'BankFileGenkinKamokuNaibuID' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankFileGenkinKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankFileGenkinHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.BankFileGenkinHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankFileGenkinHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''銀行ファイル現金補助内部ID
        '''</summary>
        Public Property BankFileGenkinHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.BankFileGenkinHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'BankFileGenkinHojoNaibuID' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankFileGenkinHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankFileAiteKamoku() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.BankFileAiteKamokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankFileAiteKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankFileAiteKamoku() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.BankFileAiteKamokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'BankFileAiteKamoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.BankFileAiteKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''行バージョン
        '''</summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiFintechInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新者
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新時刻
        '''</summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiFintechInfo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsImageWindow() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsImageWindowColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsImageWindowColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''イメージ窓を表示する
        '''</summary>
        Public Property IsImageWindow() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsImageWindowColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsImageWindow' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsImageWindowColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsSeirekiInput() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsSeirekiInputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsSeirekiInputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsSeirekiInput() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsSeirekiInputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsSeirekiInput' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsSeirekiInputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsAutoOCR() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsAutoOCRColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsAutoOCRColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''自動ＯＣＲ区分
        '''</summary>
        Public Property IsAutoOCR() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsAutoOCRColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsAutoOCR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsAutoOCRColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsKamokuCandidates() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsKamokuCandidatesColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsKamokuCandidatesColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''科目候補の表示を行う
        '''</summary>
        Public Property IsKamokuCandidates() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsKamokuCandidatesColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsKamokuCandidates' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsKamokuCandidatesColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsKomonsakiLocalFolder() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsKomonsakiLocalFolderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsKomonsakiLocalFolderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsKomonsakiLocalFolder() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsKomonsakiLocalFolderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsKomonsakiLocalFolder' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsKomonsakiLocalFolderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanFromDefaultKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.KikanFromDefaultKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.KikanFromDefaultKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanFromDefaultKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.KikanFromDefaultKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'KikanFromDefaultKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.KikanFromDefaultKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanToDefaultKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.KikanToDefaultKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.KikanToDefaultKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanToDefaultKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.KikanToDefaultKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'KikanToDefaultKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.KikanToDefaultKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCreditDateKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.CreditDateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.CreditDateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CreditDateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.CreditDateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'CreditDateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.CreditDateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGuideDisplayKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.GuideDisplayKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.GuideDisplayKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ガイド表示区分
        '''</summary>
        Public Property GuideDisplayKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.GuideDisplayKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'GuideDisplayKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.GuideDisplayKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsShihizeiFocus() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsShihizeiFocusColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsShihizeiFocusColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsShihizeiFocus() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsShihizeiFocusColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsShihizeiFocus' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsShihizeiFocusColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsShogakuTokurei() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsShogakuTokureiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsShogakuTokureiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''小額特例
        '''</summary>
        Public Property IsShogakuTokurei() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsShogakuTokureiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsShogakuTokurei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsShogakuTokureiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsImageLock() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.IsImageLockColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsImageLockColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''イメージロック
        '''</summary>
        Public Property IsImageLock() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.IsImageLockColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'IsImageLock' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.IsImageLockColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller1() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler1() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.Filler1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller2() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler2() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.Filler2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller3() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''予備項目3
        '''</summary>
        Public Property Filler3() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.Filler3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller4() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.Filler4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller5() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.Filler5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller6() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.Filler6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller7() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.Filler7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller8() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler8Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''予備項目8
        '''</summary>
        Public Property Filler8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.Filler8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller9() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler9Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''予備項目9
        '''</summary>
        Public Property Filler9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.Filler9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoDenpyoNumbering() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.SuitochoDenpyoNumberingColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.SuitochoDenpyoNumberingColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoDenpyoNumbering() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.SuitochoDenpyoNumberingColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'SuitochoDenpyoNumbering' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.SuitochoDenpyoNumberingColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUseNameMatch() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.UseNameMatchColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.UseNameMatchColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UseNameMatch() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.UseNameMatchColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'UseNameMatch' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.UseNameMatchColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUseNameMatchTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.UseNameMatchTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.UseNameMatchTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UseNameMatchTekiyo() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.UseNameMatchTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'UseNameMatchTekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.UseNameMatchTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiFintechInfo.NameMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchThreshold1() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchThreshold1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchThreshold1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchThreshold2() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchThreshold2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchThreshold2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchThreshold3() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchThreshold3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchThreshold3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchThreshold4() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchThreshold4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchThreshold4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchTekiyoThreshold() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchTekiyoThresholdColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchTekiyoThresholdColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchTekiyoThreshold() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NameMatchTekiyoThresholdColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchTekiyoThreshold' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchTekiyoThresholdColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameMatchJaccardThreshold() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.NameMatchJaccardThresholdColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchJaccardThresholdColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameMatchJaccardThreshold() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiFintechInfo.NameMatchJaccardThresholdColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'NameMatchJaccardThreshold' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.NameMatchJaccardThresholdColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller10() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler10() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.Filler10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller11() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler11() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.Filler11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller12() As Object
            Get
                Return Me(Me.tableM_ZaiFintechInfo.Filler12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler12() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiFintechInfo.Filler12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiFintechInfo' にある列 'Filler12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiFintechInfo.Filler12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImageStorageTypeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.ImageStorageTypeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImageStorageTypeNull()
            Me(Me.tableM_ZaiFintechInfo.ImageStorageTypeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHideImageKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.HideImageKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHideImageKbnNull()
            Me(Me.tableM_ZaiFintechInfo.HideImageKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReceiptKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.ReceiptKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReceiptKamokuNaibuIDNull()
            Me(Me.tableM_ZaiFintechInfo.ReceiptKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReceiptHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.ReceiptHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReceiptHojoNaibuIDNull()
            Me(Me.tableM_ZaiFintechInfo.ReceiptHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReceiptAiteKamokuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.ReceiptAiteKamokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReceiptAiteKamokuNull()
            Me(Me.tableM_ZaiFintechInfo.ReceiptAiteKamokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLinkageKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.LinkageKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLinkageKbnNull()
            Me(Me.tableM_ZaiFintechInfo.LinkageKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWalletKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.WalletKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWalletKamokuNaibuIDNull()
            Me(Me.tableM_ZaiFintechInfo.WalletKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWalletHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.WalletHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWalletHojoNaibuIDNull()
            Me(Me.tableM_ZaiFintechInfo.WalletHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankAiteKamokuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.BankAiteKamokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankAiteKamokuNull()
            Me(Me.tableM_ZaiFintechInfo.BankAiteKamokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankFileGenkinKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.BankFileGenkinKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankFileGenkinKamokuNaibuIDNull()
            Me(Me.tableM_ZaiFintechInfo.BankFileGenkinKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankFileGenkinHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.BankFileGenkinHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankFileGenkinHojoNaibuIDNull()
            Me(Me.tableM_ZaiFintechInfo.BankFileGenkinHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankFileAiteKamokuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.BankFileAiteKamokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankFileAiteKamokuNull()
            Me(Me.tableM_ZaiFintechInfo.BankFileAiteKamokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiFintechInfo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiFintechInfo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiFintechInfo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsImageWindowNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsImageWindowColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsImageWindowNull()
            Me(Me.tableM_ZaiFintechInfo.IsImageWindowColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsSeirekiInputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsSeirekiInputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsSeirekiInputNull()
            Me(Me.tableM_ZaiFintechInfo.IsSeirekiInputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsAutoOCRNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsAutoOCRColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsAutoOCRNull()
            Me(Me.tableM_ZaiFintechInfo.IsAutoOCRColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsKamokuCandidatesNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsKamokuCandidatesColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsKamokuCandidatesNull()
            Me(Me.tableM_ZaiFintechInfo.IsKamokuCandidatesColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsKomonsakiLocalFolderNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsKomonsakiLocalFolderColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsKomonsakiLocalFolderNull()
            Me(Me.tableM_ZaiFintechInfo.IsKomonsakiLocalFolderColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanFromDefaultKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.KikanFromDefaultKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanFromDefaultKbnNull()
            Me(Me.tableM_ZaiFintechInfo.KikanFromDefaultKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanToDefaultKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.KikanToDefaultKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanToDefaultKbnNull()
            Me(Me.tableM_ZaiFintechInfo.KikanToDefaultKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreditDateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.CreditDateKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreditDateKbnNull()
            Me(Me.tableM_ZaiFintechInfo.CreditDateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGuideDisplayKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.GuideDisplayKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGuideDisplayKbnNull()
            Me(Me.tableM_ZaiFintechInfo.GuideDisplayKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsShihizeiFocusNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsShihizeiFocusColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsShihizeiFocusNull()
            Me(Me.tableM_ZaiFintechInfo.IsShihizeiFocusColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsShogakuTokureiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsShogakuTokureiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsShogakuTokureiNull()
            Me(Me.tableM_ZaiFintechInfo.IsShogakuTokureiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsImageLockNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.IsImageLockColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsImageLockNull()
            Me(Me.tableM_ZaiFintechInfo.IsImageLockColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller1Null()
            Me(Me.tableM_ZaiFintechInfo.Filler1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller2Null()
            Me(Me.tableM_ZaiFintechInfo.Filler2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller3Null()
            Me(Me.tableM_ZaiFintechInfo.Filler3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller4Null()
            Me(Me.tableM_ZaiFintechInfo.Filler4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller5Null()
            Me(Me.tableM_ZaiFintechInfo.Filler5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller6Null()
            Me(Me.tableM_ZaiFintechInfo.Filler6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller7Null()
            Me(Me.tableM_ZaiFintechInfo.Filler7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller8Null()
            Me(Me.tableM_ZaiFintechInfo.Filler8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller9Null()
            Me(Me.tableM_ZaiFintechInfo.Filler9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoDenpyoNumberingNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.SuitochoDenpyoNumberingColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoDenpyoNumberingNull()
            Me(Me.tableM_ZaiFintechInfo.SuitochoDenpyoNumberingColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseNameMatchNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.UseNameMatchColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseNameMatchNull()
            Me(Me.tableM_ZaiFintechInfo.UseNameMatchColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseNameMatchTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.UseNameMatchTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseNameMatchTekiyoNull()
            Me(Me.tableM_ZaiFintechInfo.UseNameMatchTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchKbnNull()
            Me(Me.tableM_ZaiFintechInfo.NameMatchKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchThreshold1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchThreshold1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchThreshold1Null()
            Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchThreshold2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchThreshold2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchThreshold2Null()
            Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchThreshold3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchThreshold3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchThreshold3Null()
            Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchThreshold4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchThreshold4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchThreshold4Null()
            Me(Me.tableM_ZaiFintechInfo.NameMatchThreshold4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchTekiyoThresholdNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchTekiyoThresholdColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchTekiyoThresholdNull()
            Me(Me.tableM_ZaiFintechInfo.NameMatchTekiyoThresholdColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameMatchJaccardThresholdNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.NameMatchJaccardThresholdColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameMatchJaccardThresholdNull()
            Me(Me.tableM_ZaiFintechInfo.NameMatchJaccardThresholdColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller10Null()
            Me(Me.tableM_ZaiFintechInfo.Filler10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller11Null()
            Me(Me.tableM_ZaiFintechInfo.Filler11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFiller12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFintechInfo.Filler12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFiller12Null()
            Me(Me.tableM_ZaiFintechInfo.Filler12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiFintechInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiFintechInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiFintechInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiFintechInfoRow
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
