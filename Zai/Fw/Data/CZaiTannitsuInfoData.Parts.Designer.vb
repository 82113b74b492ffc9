'------------------------------------------------------------------------------
' Typed DataSet CZaiTannitsuInfoData, written from the tables and columns its callers use: the members that its pieces CZaiTannitsuInfoData.*vb leave out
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiTannitsuInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiTannitsuInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiTannitsuInfoData"
    
    Private tableC_ZaiTannitsuInfo As C_ZaiTannitsuInfoDataTable
    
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
            If (Not (ds.Tables("C_ZaiTannitsuInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiTannitsuInfoDataTable(ds.Tables("C_ZaiTannitsuInfo")))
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
    Public ReadOnly Property C_ZaiTannitsuInfo() As C_ZaiTannitsuInfoDataTable
        Get
            Return Me.tableC_ZaiTannitsuInfo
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
        Dim cln As CZaiTannitsuInfoData = CType(MyBase.Clone,CZaiTannitsuInfoData)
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
            If (Not (ds.Tables("C_ZaiTannitsuInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiTannitsuInfoDataTable(ds.Tables("C_ZaiTannitsuInfo")))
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
        Me.tableC_ZaiTannitsuInfo = CType(MyBase.Tables("C_ZaiTannitsuInfo"),C_ZaiTannitsuInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiTannitsuInfo) Is Nothing) Then
                Me.tableC_ZaiTannitsuInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiTannitsuInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiTannitsuInfo = New C_ZaiTannitsuInfoDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiTannitsuInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiTannitsuInfo() As Boolean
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
        Dim ds As CZaiTannitsuInfoData = New CZaiTannitsuInfoData()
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
    Public Delegate Sub C_ZaiTannitsuInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiTannitsuInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiTannitsuInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiTannitsuInfoRow)
        
        Private columnTanitsuUIKanriID As Global.System.Data.DataColumn
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnDenpyoKanriNumber As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnDeleteKbnName As Global.System.Data.DataColumn
        
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnKessanKbnName As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnInputSortNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnDenpyoYear As Global.System.Data.DataColumn
        
        Private columnDenpyoMonth As Global.System.Data.DataColumn
        
        Private columnDenpyoDay As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKariHasseigaku As Global.System.Data.DataColumn
        
        Private columnKariKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKariKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiHasseigaku As Global.System.Data.DataColumn
        
        Private columnKashiKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnShohizeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnActionKbn As Global.System.Data.DataColumn
        
        Private columnFusenDeleteKbn As Global.System.Data.DataColumn
        
        Private columnFusenTitle As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnInputStyleKbn As Global.System.Data.DataColumn
        
        Private columnModeKbn As Global.System.Data.DataColumn
        
        Private columnSakuseiKbn As Global.System.Data.DataColumn
        
        Private columnKoshinKbn As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnKikanFrom As Global.System.Data.DataColumn
        
        Private columnKikanTo As Global.System.Data.DataColumn
        
        Private columnBumonCD As Global.System.Data.DataColumn
        
        Private columnTantoushaCD As Global.System.Data.DataColumn
        
        Private columnKanjoKamokuCD As Global.System.Data.DataColumn
        
        Private columnHojoKamokuCD As Global.System.Data.DataColumn
        
        Private columnBaraiUkeTorihikisakiCD As Global.System.Data.DataColumn
        
        Private columnKazei As Global.System.Data.DataColumn
        
        Private columnZeikbnCD As Global.System.Data.DataColumn
        
        Private columnIsGaika As Global.System.Data.DataColumn
        
        Private columnGaikaCurrCD As Global.System.Data.DataColumn
        
        Private columnGaikaRate As Global.System.Data.DataColumn
        
        Private columnGaikaTeiseiKanjoKamokuCD As Global.System.Data.DataColumn
        
        Private columnGaikaTeiseiHojoKamokuCD As Global.System.Data.DataColumn
        
        Private columnGaikaTeiseiKomokuCD As Global.System.Data.DataColumn
        
        Private columnZeiritsu As Global.System.Data.DataColumn
        
        Private columnKanjoKamokuEda As Global.System.Data.DataColumn
        
        Private columnHojoKamokuEda As Global.System.Data.DataColumn
        
        Private columnBaraiUkeTorihikisakiEda As Global.System.Data.DataColumn
        
        Private columnKomokuKamokuList As Global.System.Data.DataColumn
        
        Private columnKomokuList As Global.System.Data.DataColumn
        
        Private columnHasPublicCd_Project As Global.System.Data.DataColumn
        
        Private columnPublicCd_Project As Global.System.Data.DataColumn
        
        Private columnInputKey As Global.System.Data.DataColumn
        
        Private columnKariTorihikiKbnNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiTorihikiKbnNaibuID As Global.System.Data.DataColumn
        
        Private columnChildDataNumber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiTannitsuInfo"
            Me.BeginInit
            Me.InitClass
            Me.InitClassRest
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnKikanFrom = New Global.System.Data.DataColumn("KikanFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanFrom)
            Me.columnKikanTo = New Global.System.Data.DataColumn("KikanTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanTo)
            Me.columnBumonCD = New Global.System.Data.DataColumn("BumonCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCD)
            Me.columnTantoushaCD = New Global.System.Data.DataColumn("TantoushaCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoushaCD)
            Me.columnKanjoKamokuCD = New Global.System.Data.DataColumn("KanjoKamokuCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoKamokuCD)
            Me.columnHojoKamokuCD = New Global.System.Data.DataColumn("HojoKamokuCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoKamokuCD)
            Me.columnBaraiUkeTorihikisakiCD = New Global.System.Data.DataColumn("BaraiUkeTorihikisakiCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaraiUkeTorihikisakiCD)
            Me.columnKazei = New Global.System.Data.DataColumn("Kazei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazei)
            Me.columnZeikbnCD = New Global.System.Data.DataColumn("ZeikbnCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikbnCD)
            Me.columnIsGaika = New Global.System.Data.DataColumn("IsGaika", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGaika)
            Me.columnGaikaCurrCD = New Global.System.Data.DataColumn("GaikaCurrCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikaCurrCD)
            Me.columnGaikaRate = New Global.System.Data.DataColumn("GaikaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikaRate)
            Me.columnGaikaTeiseiKanjoKamokuCD = New Global.System.Data.DataColumn("GaikaTeiseiKanjoKamokuCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikaTeiseiKanjoKamokuCD)
            Me.columnGaikaTeiseiHojoKamokuCD = New Global.System.Data.DataColumn("GaikaTeiseiHojoKamokuCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikaTeiseiHojoKamokuCD)
            Me.columnGaikaTeiseiKomokuCD = New Global.System.Data.DataColumn("GaikaTeiseiKomokuCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikaTeiseiKomokuCD)
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsu)
            Me.columnKanjoKamokuEda = New Global.System.Data.DataColumn("KanjoKamokuEda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoKamokuEda)
            Me.columnHojoKamokuEda = New Global.System.Data.DataColumn("HojoKamokuEda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoKamokuEda)
            Me.columnBaraiUkeTorihikisakiEda = New Global.System.Data.DataColumn("BaraiUkeTorihikisakiEda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaraiUkeTorihikisakiEda)
            Me.columnKomokuKamokuList = New Global.System.Data.DataColumn("KomokuKamokuList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomokuKamokuList)
            Me.columnKomokuList = New Global.System.Data.DataColumn("KomokuList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomokuList)
            Me.columnHasPublicCd_Project = New Global.System.Data.DataColumn("HasPublicCd_Project", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasPublicCd_Project)
            Me.columnPublicCd_Project = New Global.System.Data.DataColumn("PublicCd_Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublicCd_Project)
            Me.columnInputKey = New Global.System.Data.DataColumn("InputKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputKey)
            Me.columnKariTorihikiKbnNaibuID = New Global.System.Data.DataColumn("KariTorihikiKbnNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTorihikiKbnNaibuID)
            Me.columnKashiTorihikiKbnNaibuID = New Global.System.Data.DataColumn("KashiTorihikiKbnNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiTorihikiKbnNaibuID)
            Me.columnChildDataNumber = New Global.System.Data.DataColumn("ChildDataNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildDataNumber)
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
        Public ReadOnly Property TanitsuUIKanriIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuUIKanriID
            End Get
        End Property
        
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
        Public ReadOnly Property DenpyoKanriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoKanriNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputSortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputSortNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenDeleteKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenDeleteKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenColorKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputStyleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputStyleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SakuseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSakuseiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoshinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoshinKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuOverWriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuOverWrite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuDenpyoOmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuDenpyoOmit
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
        Public ReadOnly Property KikanFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TantoushaCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTantoushaCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanjoKamokuCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanjoKamokuCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoKamokuCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoKamokuCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaraiUkeTorihikisakiCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaraiUkeTorihikisakiCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikbnCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikbnCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsGaikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGaika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaikaCurrCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikaCurrCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaikaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikaRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaikaTeiseiKanjoKamokuCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikaTeiseiKanjoKamokuCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaikaTeiseiHojoKamokuCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikaTeiseiHojoKamokuCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaikaTeiseiKomokuCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikaTeiseiKomokuCD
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
        Public ReadOnly Property KanjoKamokuEdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanjoKamokuEda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoKamokuEdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoKamokuEda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaraiUkeTorihikisakiEdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaraiUkeTorihikisakiEda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomokuKamokuListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomokuKamokuList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomokuListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomokuList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasPublicCd_ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasPublicCd_Project
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PublicCd_ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublicCd_Project
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariTorihikiKbnNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTorihikiKbnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiTorihikiKbnNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiTorihikiKbnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildDataNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildDataNumber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiTannitsuInfoRow
            Get
                Return CType(Me.Rows(index),C_ZaiTannitsuInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTannitsuInfoRowChanging As C_ZaiTannitsuInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTannitsuInfoRowChanged As C_ZaiTannitsuInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTannitsuInfoRowDeleting As C_ZaiTannitsuInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTannitsuInfoRowDeleted As C_ZaiTannitsuInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiTannitsuInfoRow(ByVal row As C_ZaiTannitsuInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiTannitsuInfoRow(ByVal TanitsuUIKanriID As Integer, ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, ByVal SerialNumber As Integer, ByVal DeleteKbn As Boolean, ByVal DeleteKbnName As String, ByVal KessanKbn As String, ByVal KessanKbnName As String, ByVal NaibuTorihikiKbn As Boolean, ByVal InputSortNumber As Integer, ByVal DenpyoNumber As Integer, ByVal Tsukisu As Integer, ByVal DenpyoYear As Integer, ByVal DenpyoMonth As Integer, ByVal DenpyoDay As Integer, ByVal DenpyoDate As Date, ByVal KariKamokuNaibuID As Integer, ByVal KariHojoNaibuID As Integer, ByVal KariBumonNaibuID As Integer, ByVal KariKamokuCode As Integer, ByVal KariHojoCode As String, ByVal KariBumonCode As String, ByVal KariInputKbn As String, ByVal KariZeiritsuKbn As String, ByVal KariKazeiKbn As Integer, ByVal KariSeikyuKbn As String, ByVal KariKamokuName As String, ByVal KariHojoName As String, ByVal KariInputKbnName As String, ByVal KariZeiritsuKbnName As String, ByVal KariKazeiKbnName As String, ByVal KariSeikyuKbnCode As Integer, ByVal KariSeikyuKbnName As String, ByVal KariHasseigaku As Decimal, ByVal KariKariUkeShohizei As Decimal, ByVal KariKariBaraiShohizei As Decimal, ByVal KashiKamokuNaibuID As Integer, ByVal KashiHojoNaibuID As Integer, ByVal KashiBumonNaibuID As Integer, ByVal KashiKamokuCode As Integer, ByVal KashiHojoCode As String, ByVal KashiBumonCode As String, ByVal KashiInputKbn As String, ByVal KashiZeiritsuKbn As String, ByVal KashiKazeiKbn As Integer, ByVal KashiSeikyuKbn As String, ByVal KashiKamokuName As String, ByVal KashiHojoName As String, ByVal KashiInputKbnName As String, ByVal KashiZeiritsuKbnName As String, ByVal KashiKazeiKbnName As String, ByVal KashiSeikyuKbnCode As Integer, ByVal KashiSeikyuKbnName As String, ByVal KashiHasseigaku As Decimal, ByVal KashiKariUkeShohizei As Decimal, ByVal KashiKariBaraiShohizei As Decimal, ByVal ShohizeiTorihikiKbn As String, ByVal ShohizeiKingaku As Decimal, ByVal Kingaku As Decimal, ByVal Tekiyo As String, ByVal KakuninMarkNaibuID As Integer, ByVal KakuninMarkName As String, ByVal ActionKbn As String, ByVal FusenDeleteKbn As Boolean, ByVal FusenTitle As String, ByVal FusenText As String, ByVal FusenColorKbn As String, ByVal InputStyleKbn As String, ByVal ModeKbn As String, ByVal SakuseiKbn As String, ByVal KoshinKbn As String, ByVal TokureiName As String, ByVal IsZeigakuOverWrite As Boolean, ByVal IsZeigakuDenpyoOmit As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal KikanFrom As Date, ByVal KikanTo As Date, ByVal BumonCD As String, ByVal TantoushaCD As String, ByVal KanjoKamokuCD As String, ByVal HojoKamokuCD As String, ByVal BaraiUkeTorihikisakiCD As String, ByVal Kazei As String, ByVal ZeikbnCD As String, ByVal IsGaika As Boolean, ByVal GaikaCurrCD As String, ByVal GaikaRate As Decimal, ByVal GaikaTeiseiKanjoKamokuCD As String, ByVal GaikaTeiseiHojoKamokuCD As String, ByVal GaikaTeiseiKomokuCD As String, ByVal Zeiritsu As String, ByVal KanjoKamokuEda As String, ByVal HojoKamokuEda As String, ByVal BaraiUkeTorihikisakiEda As String, ByVal KomokuKamokuList As String, ByVal KomokuList As String, ByVal HasPublicCd_Project As Boolean, ByVal PublicCd_Project As String, ByVal InputKey As String, ByVal KariTorihikiKbnNaibuID As Integer, ByVal KashiTorihikiKbnNaibuID As Integer, ByVal ChildDataNumber As Integer) As C_ZaiTannitsuInfoRow
            Dim rowC_ZaiTannitsuInfoRow As C_ZaiTannitsuInfoRow = CType(Me.NewRow,C_ZaiTannitsuInfoRow)
            Dim columnValuesArray() As Object = New Object() {TanitsuUIKanriID, JimushoID, NaibuID, DenpyoKanriNumber, SerialNumber, DeleteKbn, DeleteKbnName, KessanKbn, KessanKbnName, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, Tsukisu, DenpyoYear, DenpyoMonth, DenpyoDay, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKamokuCode, KariHojoCode, KariBumonCode, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KariKamokuName, KariHojoName, KariInputKbnName, KariZeiritsuKbnName, KariKazeiKbnName, KariSeikyuKbnCode, KariSeikyuKbnName, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKamokuCode, KashiHojoCode, KashiBumonCode, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, KashiKamokuName, KashiHojoName, KashiInputKbnName, KashiZeiritsuKbnName, KashiKazeiKbnName, KashiSeikyuKbnCode, KashiSeikyuKbnName, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, ShohizeiTorihikiKbn, ShohizeiKingaku, Kingaku, Tekiyo, KakuninMarkNaibuID, KakuninMarkName, ActionKbn, FusenDeleteKbn, FusenTitle, FusenText, FusenColorKbn, InputStyleKbn, ModeKbn, SakuseiKbn, KoshinKbn, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, RowVersion, LastUpdateUserID, LastUpdateTime, KikanFrom, KikanTo, BumonCD, TantoushaCD, KanjoKamokuCD, HojoKamokuCD, BaraiUkeTorihikisakiCD, Kazei, ZeikbnCD, IsGaika, GaikaCurrCD, GaikaRate, GaikaTeiseiKanjoKamokuCD, GaikaTeiseiHojoKamokuCD, GaikaTeiseiKomokuCD, Zeiritsu, KanjoKamokuEda, HojoKamokuEda, BaraiUkeTorihikisakiEda, KomokuKamokuList, KomokuList, HasPublicCd_Project, PublicCd_Project, InputKey, KariTorihikiKbnNaibuID, KashiTorihikiKbnNaibuID, ChildDataNumber}
            rowC_ZaiTannitsuInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiTannitsuInfoRow)
            Return rowC_ZaiTannitsuInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTanitsuUIKanriID(ByVal TanitsuUIKanriID As Integer) As C_ZaiTannitsuInfoRow
            Return CType(Me.Rows.Find(New Object() {TanitsuUIKanriID}),C_ZaiTannitsuInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiTannitsuInfoDataTable = CType(MyBase.Clone,C_ZaiTannitsuInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiTannitsuInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTanitsuUIKanriID = MyBase.Columns("TanitsuUIKanriID")
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnDenpyoKanriNumber = MyBase.Columns("DenpyoKanriNumber")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnDeleteKbnName = MyBase.Columns("DeleteKbnName")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnKessanKbnName = MyBase.Columns("KessanKbnName")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnInputSortNumber = MyBase.Columns("InputSortNumber")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnDenpyoYear = MyBase.Columns("DenpyoYear")
            Me.columnDenpyoMonth = MyBase.Columns("DenpyoMonth")
            Me.columnDenpyoDay = MyBase.Columns("DenpyoDay")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKariKamokuNaibuID = MyBase.Columns("KariKamokuNaibuID")
            Me.columnKariHojoNaibuID = MyBase.Columns("KariHojoNaibuID")
            Me.columnKariBumonNaibuID = MyBase.Columns("KariBumonNaibuID")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariInputKbnName = MyBase.Columns("KariInputKbnName")
            Me.columnKariZeiritsuKbnName = MyBase.Columns("KariZeiritsuKbnName")
            Me.columnKariKazeiKbnName = MyBase.Columns("KariKazeiKbnName")
            Me.columnKariSeikyuKbnCode = MyBase.Columns("KariSeikyuKbnCode")
            Me.columnKariSeikyuKbnName = MyBase.Columns("KariSeikyuKbnName")
            Me.columnKariHasseigaku = MyBase.Columns("KariHasseigaku")
            Me.columnKariKariUkeShohizei = MyBase.Columns("KariKariUkeShohizei")
            Me.columnKariKariBaraiShohizei = MyBase.Columns("KariKariBaraiShohizei")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiInputKbnName = MyBase.Columns("KashiInputKbnName")
            Me.columnKashiZeiritsuKbnName = MyBase.Columns("KashiZeiritsuKbnName")
            Me.columnKashiKazeiKbnName = MyBase.Columns("KashiKazeiKbnName")
            Me.columnKashiSeikyuKbnCode = MyBase.Columns("KashiSeikyuKbnCode")
            Me.columnKashiSeikyuKbnName = MyBase.Columns("KashiSeikyuKbnName")
            Me.columnKashiHasseigaku = MyBase.Columns("KashiHasseigaku")
            Me.columnKashiKariUkeShohizei = MyBase.Columns("KashiKariUkeShohizei")
            Me.columnKashiKariBaraiShohizei = MyBase.Columns("KashiKariBaraiShohizei")
            Me.columnShohizeiTorihikiKbn = MyBase.Columns("ShohizeiTorihikiKbn")
            Me.columnShohizeiKingaku = MyBase.Columns("ShohizeiKingaku")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnFusenDeleteKbn = MyBase.Columns("FusenDeleteKbn")
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnInputStyleKbn = MyBase.Columns("InputStyleKbn")
            Me.columnModeKbn = MyBase.Columns("ModeKbn")
            Me.columnSakuseiKbn = MyBase.Columns("SakuseiKbn")
            Me.columnKoshinKbn = MyBase.Columns("KoshinKbn")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnKikanFrom = MyBase.Columns("KikanFrom")
            Me.columnKikanTo = MyBase.Columns("KikanTo")
            Me.columnBumonCD = MyBase.Columns("BumonCD")
            Me.columnTantoushaCD = MyBase.Columns("TantoushaCD")
            Me.columnKanjoKamokuCD = MyBase.Columns("KanjoKamokuCD")
            Me.columnHojoKamokuCD = MyBase.Columns("HojoKamokuCD")
            Me.columnBaraiUkeTorihikisakiCD = MyBase.Columns("BaraiUkeTorihikisakiCD")
            Me.columnKazei = MyBase.Columns("Kazei")
            Me.columnZeikbnCD = MyBase.Columns("ZeikbnCD")
            Me.columnIsGaika = MyBase.Columns("IsGaika")
            Me.columnGaikaCurrCD = MyBase.Columns("GaikaCurrCD")
            Me.columnGaikaRate = MyBase.Columns("GaikaRate")
            Me.columnGaikaTeiseiKanjoKamokuCD = MyBase.Columns("GaikaTeiseiKanjoKamokuCD")
            Me.columnGaikaTeiseiHojoKamokuCD = MyBase.Columns("GaikaTeiseiHojoKamokuCD")
            Me.columnGaikaTeiseiKomokuCD = MyBase.Columns("GaikaTeiseiKomokuCD")
            Me.columnZeiritsu = MyBase.Columns("Zeiritsu")
            Me.columnKanjoKamokuEda = MyBase.Columns("KanjoKamokuEda")
            Me.columnHojoKamokuEda = MyBase.Columns("HojoKamokuEda")
            Me.columnBaraiUkeTorihikisakiEda = MyBase.Columns("BaraiUkeTorihikisakiEda")
            Me.columnKomokuKamokuList = MyBase.Columns("KomokuKamokuList")
            Me.columnKomokuList = MyBase.Columns("KomokuList")
            Me.columnHasPublicCd_Project = MyBase.Columns("HasPublicCd_Project")
            Me.columnPublicCd_Project = MyBase.Columns("PublicCd_Project")
            Me.columnInputKey = MyBase.Columns("InputKey")
            Me.columnKariTorihikiKbnNaibuID = MyBase.Columns("KariTorihikiKbnNaibuID")
            Me.columnKashiTorihikiKbnNaibuID = MyBase.Columns("KashiTorihikiKbnNaibuID")
            Me.columnChildDataNumber = MyBase.Columns("ChildDataNumber")
        End Sub
    End Class
    
    Partial Public Class C_ZaiTannitsuInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'IsZeigakuOverWrite' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'IsZeigakuDenpyoOmit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiTannitsuInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiTannitsuInfo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanFrom() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KikanFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiTannitsuInfo.KikanFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KikanFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanTo() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KikanToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KikanToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiTannitsuInfo.KikanToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KikanTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KikanToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.BumonCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.BumonCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.BumonCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'BumonCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.BumonCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTantoushaCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.TantoushaCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TantoushaCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TantoushaCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.TantoushaCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'TantoushaCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TantoushaCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoKamokuCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoKamokuCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KanjoKamokuCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoKamokuCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoKamokuCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'HojoKamokuCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBaraiUkeTorihikisakiCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BaraiUkeTorihikisakiCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'BaraiUkeTorihikisakiCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazei() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kazei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'Kazei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikbnCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ZeikbnCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ZeikbnCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikbnCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.ZeikbnCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'ZeikbnCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ZeikbnCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsGaika() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.IsGaikaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.IsGaikaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsGaika() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiTannitsuInfo.IsGaikaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'IsGaika' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.IsGaikaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikaCurrCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.GaikaCurrCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaCurrCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikaCurrCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.GaikaCurrCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'GaikaCurrCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaCurrCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikaRate() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.GaikaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikaRate() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTannitsuInfo.GaikaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'GaikaRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikaTeiseiKanjoKamokuCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKanjoKamokuCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKanjoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikaTeiseiKanjoKamokuCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKanjoKamokuCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'GaikaTeiseiKanjoKamokuCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKanjoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikaTeiseiHojoKamokuCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiHojoKamokuCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiHojoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikaTeiseiHojoKamokuCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiHojoKamokuCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'GaikaTeiseiHojoKamokuCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiHojoKamokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikaTeiseiKomokuCD() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKomokuCDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKomokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikaTeiseiKomokuCD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKomokuCDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'GaikaTeiseiKomokuCD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKomokuCDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeiritsu() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.ZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'Zeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoKamokuEda() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuEdaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuEdaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoKamokuEda() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuEdaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KanjoKamokuEda' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuEdaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoKamokuEda() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuEdaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuEdaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoKamokuEda() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuEdaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'HojoKamokuEda' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuEdaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBaraiUkeTorihikisakiEda() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiEdaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiEdaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BaraiUkeTorihikisakiEda() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiEdaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'BaraiUkeTorihikisakiEda' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiEdaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomokuKamokuList() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KomokuKamokuListColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KomokuKamokuListColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomokuKamokuList() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KomokuKamokuListColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KomokuKamokuList' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KomokuKamokuListColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomokuList() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KomokuListColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KomokuListColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomokuList() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KomokuListColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KomokuList' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KomokuListColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasPublicCd_Project() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.HasPublicCd_ProjectColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.HasPublicCd_ProjectColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasPublicCd_Project() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiTannitsuInfo.HasPublicCd_ProjectColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'HasPublicCd_Project' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.HasPublicCd_ProjectColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPublicCd_Project() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.PublicCd_ProjectColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.PublicCd_ProjectColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PublicCd_Project() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.PublicCd_ProjectColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'PublicCd_Project' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.PublicCd_ProjectColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputKey() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.InputKeyColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.InputKeyColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputKey() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.InputKeyColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'InputKey' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.InputKeyColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTorihikiKbnNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariTorihikiKbnNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariTorihikiKbnNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTorihikiKbnNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KariTorihikiKbnNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariTorihikiKbnNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariTorihikiKbnNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiTorihikiKbnNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiTorihikiKbnNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiTorihikiKbnNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiTorihikiKbnNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KashiTorihikiKbnNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiTorihikiKbnNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiTorihikiKbnNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChildDataNumber() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ChildDataNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ChildDataNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChildDataNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.ChildDataNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'ChildDataNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ChildDataNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoKanriNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DenpyoKanriNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoKanriNumberNull()
            Me(Me.tableC_ZaiTannitsuInfo.DenpyoKanriNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.SerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tableC_ZaiTannitsuInfo.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DeleteKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KessanKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KessanKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.NaibuTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuTorihikiKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.NaibuTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.InputSortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputSortNumberNull()
            Me(Me.tableC_ZaiTannitsuInfo.InputSortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DenpyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableC_ZaiTannitsuInfo.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.TsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableC_ZaiTannitsuInfo.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DenpyoYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoYearNull()
            Me(Me.tableC_ZaiTannitsuInfo.DenpyoYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DenpyoMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoMonthNull()
            Me(Me.tableC_ZaiTannitsuInfo.DenpyoMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DenpyoDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDayNull()
            Me(Me.tableC_ZaiTannitsuInfo.DenpyoDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableC_ZaiTannitsuInfo.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariHojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariHojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariInputKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHasseigakuNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariUkeShohizeiNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariBaraiShohizeiNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiHojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiHojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiInputKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnCodeNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHasseigakuNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariUkeShohizeiNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariBaraiShohizeiNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ShohizeiTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiTorihikiKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.ShohizeiTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ShohizeiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiKingakuNull()
            Me(Me.tableC_ZaiTannitsuInfo.ShohizeiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            Me(Me.tableC_ZaiTannitsuInfo.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableC_ZaiTannitsuInfo.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuninMarkNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KakuninMarkNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuninMarkNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KakuninMarkNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuninMarkNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KakuninMarkNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuninMarkNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.KakuninMarkNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ActionKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.ActionKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.FusenDeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenDeleteKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.FusenDeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenTitleNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.FusenTitleColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenTitleNull()
            Me(Me.tableC_ZaiTannitsuInfo.FusenTitleColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.FusenTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenTextNull()
            Me(Me.tableC_ZaiTannitsuInfo.FusenTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenColorKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.FusenColorKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenColorKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.FusenColorKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputStyleKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.InputStyleKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputStyleKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.InputStyleKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModeKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ModeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModeKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.ModeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSakuseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.SakuseiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSakuseiKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.SakuseiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoshinKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KoshinKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoshinKbnNull()
            Me(Me.tableC_ZaiTannitsuInfo.KoshinKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.TokureiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameNull()
            Me(Me.tableC_ZaiTannitsuInfo.TokureiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuOverWriteNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.IsZeigakuOverWriteColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuOverWriteNull()
            Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuOverWriteColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuDenpyoOmitNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.IsZeigakuDenpyoOmitColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuDenpyoOmitNull()
            Me(Me.tableC_ZaiTannitsuInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableC_ZaiTannitsuInfo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableC_ZaiTannitsuInfo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanFromNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KikanFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanFromNull()
            Me(Me.tableC_ZaiTannitsuInfo.KikanFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanToNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KikanToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanToNull()
            Me(Me.tableC_ZaiTannitsuInfo.KikanToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.BumonCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.BumonCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTantoushaCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.TantoushaCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTantoushaCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.TantoushaCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoKamokuCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KanjoKamokuCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoKamokuCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoKamokuCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.HojoKamokuCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoKamokuCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaraiUkeTorihikisakiCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaraiUkeTorihikisakiCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KazeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiNull()
            Me(Me.tableC_ZaiTannitsuInfo.KazeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikbnCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ZeikbnCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikbnCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.ZeikbnCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsGaikaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.IsGaikaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsGaikaNull()
            Me(Me.tableC_ZaiTannitsuInfo.IsGaikaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaikaCurrCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.GaikaCurrCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaikaCurrCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.GaikaCurrCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaikaRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.GaikaRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaikaRateNull()
            Me(Me.tableC_ZaiTannitsuInfo.GaikaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaikaTeiseiKanjoKamokuCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKanjoKamokuCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaikaTeiseiKanjoKamokuCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKanjoKamokuCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaikaTeiseiHojoKamokuCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiHojoKamokuCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaikaTeiseiHojoKamokuCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiHojoKamokuCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaikaTeiseiKomokuCDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKomokuCDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaikaTeiseiKomokuCDNull()
            Me(Me.tableC_ZaiTannitsuInfo.GaikaTeiseiKomokuCDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuNull()
            Me(Me.tableC_ZaiTannitsuInfo.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoKamokuEdaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KanjoKamokuEdaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoKamokuEdaNull()
            Me(Me.tableC_ZaiTannitsuInfo.KanjoKamokuEdaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoKamokuEdaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.HojoKamokuEdaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoKamokuEdaNull()
            Me(Me.tableC_ZaiTannitsuInfo.HojoKamokuEdaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaraiUkeTorihikisakiEdaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiEdaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaraiUkeTorihikisakiEdaNull()
            Me(Me.tableC_ZaiTannitsuInfo.BaraiUkeTorihikisakiEdaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomokuKamokuListNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KomokuKamokuListColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomokuKamokuListNull()
            Me(Me.tableC_ZaiTannitsuInfo.KomokuKamokuListColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomokuListNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KomokuListColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomokuListNull()
            Me(Me.tableC_ZaiTannitsuInfo.KomokuListColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasPublicCd_ProjectNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.HasPublicCd_ProjectColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasPublicCd_ProjectNull()
            Me(Me.tableC_ZaiTannitsuInfo.HasPublicCd_ProjectColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPublicCd_ProjectNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.PublicCd_ProjectColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPublicCd_ProjectNull()
            Me(Me.tableC_ZaiTannitsuInfo.PublicCd_ProjectColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputKeyNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.InputKeyColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputKeyNull()
            Me(Me.tableC_ZaiTannitsuInfo.InputKeyColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariTorihikiKbnNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KariTorihikiKbnNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariTorihikiKbnNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KariTorihikiKbnNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiTorihikiKbnNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.KashiTorihikiKbnNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiTorihikiKbnNaibuIDNull()
            Me(Me.tableC_ZaiTannitsuInfo.KashiTorihikiKbnNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChildDataNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTannitsuInfo.ChildDataNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChildDataNumberNull()
            Me(Me.tableC_ZaiTannitsuInfo.ChildDataNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiTannitsuInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiTannitsuInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiTannitsuInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiTannitsuInfoRow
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
