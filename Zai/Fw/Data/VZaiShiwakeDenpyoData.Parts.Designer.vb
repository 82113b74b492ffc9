'------------------------------------------------------------------------------
' Typed DataSet VZaiShiwakeDenpyoData, written from the tables and columns its callers use: the members that its pieces VZaiShiwakeDenpyoData.*vb leave out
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
 Global.System.Xml.Serialization.XmlRootAttribute("VZaiShiwakeDenpyoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "VZaiShiwakeDenpyoData"
    
    Private tableV_ZaiShiwakeDenpyo As V_ZaiShiwakeDenpyoDataTable
    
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
            If (Not (ds.Tables("V_ZaiShiwakeDenpyo")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZaiShiwakeDenpyoDataTable(ds.Tables("V_ZaiShiwakeDenpyo")))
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
    Public ReadOnly Property V_ZaiShiwakeDenpyo() As V_ZaiShiwakeDenpyoDataTable
        Get
            Return Me.tableV_ZaiShiwakeDenpyo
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
        Dim cln As VZaiShiwakeDenpyoData = CType(MyBase.Clone,VZaiShiwakeDenpyoData)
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
            If (Not (ds.Tables("V_ZaiShiwakeDenpyo")) Is Nothing) Then
                MyBase.Tables.Add(New V_ZaiShiwakeDenpyoDataTable(ds.Tables("V_ZaiShiwakeDenpyo")))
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
        Me.tableV_ZaiShiwakeDenpyo = CType(MyBase.Tables("V_ZaiShiwakeDenpyo"),V_ZaiShiwakeDenpyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_ZaiShiwakeDenpyo) Is Nothing) Then
                Me.tableV_ZaiShiwakeDenpyo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "VZaiShiwakeDenpyoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableV_ZaiShiwakeDenpyo = New V_ZaiShiwakeDenpyoDataTable()
        MyBase.Tables.Add(Me.tableV_ZaiShiwakeDenpyo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeV_ZaiShiwakeDenpyo() As Boolean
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
        Dim ds As VZaiShiwakeDenpyoData = New VZaiShiwakeDenpyoData()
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
    Public Delegate Sub V_ZaiShiwakeDenpyoRowChangeEventHandler(ByVal sender As Object, ByVal e As V_ZaiShiwakeDenpyoRowChangeEvent)
    
    Partial Public Class V_ZaiShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiShiwakeDenpyoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnInputSortNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        Private columnKariHasseigaku As Global.System.Data.DataColumn
        
        Private columnKariKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKariKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiHasseigaku As Global.System.Data.DataColumn
        
        Private columnKashiKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnInputStyleKbn As Global.System.Data.DataColumn
        
        Private columnModeKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        Private columnIsZeinukiSeparation As Global.System.Data.DataColumn
        
        Private columnKariSearchCode As Global.System.Data.DataColumn
        
        Private columnKashiSearchCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHyojiName As Global.System.Data.DataColumn
        
        Private columnKariHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariSpaceHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariProjectShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnKariYosoKbn As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        Private columnKariBumonName As Global.System.Data.DataColumn
        
        Private columnKariKyotsuhiBumon As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName1 As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName2 As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName3 As Global.System.Data.DataColumn
        
        Private columnKariZeiritsu As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuName As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName1 As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName2 As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName3 As Global.System.Data.DataColumn
        
        Private columnKariKazeiYukoKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuYukoKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName2 As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName3 As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHyojiName As Global.System.Data.DataColumn
        
        Private columnKashiHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiSpaceHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiProjectShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnKashiYosoKbn As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiBumonName As Global.System.Data.DataColumn
        
        Private columnKashiKyotsuhiBumon As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName1 As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName2 As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName3 As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsu As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuName As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName1 As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName2 As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName3 As Global.System.Data.DataColumn
        
        Private columnKashiKazeiYukoKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuYukoKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName2 As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName3 As Global.System.Data.DataColumn
        
        Private columnFusenTitle As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnFusenColorKbnName As Global.System.Data.DataColumn
        
        Private columnKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnShohizeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnZeikomiKingaku As Global.System.Data.DataColumn
        
        Private columnShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnOutputKariKingaku As Global.System.Data.DataColumn
        
        Private columnOutputKashiKingaku As Global.System.Data.DataColumn
        
        Private columnOutputKariShohizeigaku As Global.System.Data.DataColumn
        
        Private columnOutputKashiShohizeigaku As Global.System.Data.DataColumn
        
        Private columnIsMenzei As Global.System.Data.DataColumn
        
        Private columnKariTotalSeifuKbn As Global.System.Data.DataColumn
        
        Private columnKashiTotalSeifuKbn As Global.System.Data.DataColumn
        
        Private columnShirekojoAnbunKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuControlKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuControlKbn As Global.System.Data.DataColumn
        
        Private columnFintechKey As Global.System.Data.DataColumn
        
        Private columnTorihikisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnKariShohizeiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiSeikyuKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_ZaiShiwakeDenpyo"
            Me.BeginInit
            Me.InitClass
            Me.InitClassRest
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnFintechKey = New Global.System.Data.DataColumn("FintechKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFintechKey)
            Me.columnTorihikisakiNaibuID = New Global.System.Data.DataColumn("TorihikisakiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikisakiNaibuID)
            'V_ZaiShiwakeDenpyoInput の D.* が持つ列（型付きの AddV_ZaiShiwakeDenpyoRow の値の並びの後に置く）
            Me.columnKariShohizeiSeikyuKbn = New Global.System.Data.DataColumn("KariShohizeiSeikyuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariShohizeiSeikyuKbn)
            Me.columnKashiShohizeiSeikyuKbn = New Global.System.Data.DataColumn("KashiShohizeiSeikyuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiShohizeiSeikyuKbn)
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
        Public ReadOnly Property KessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbn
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
        Public ReadOnly Property KariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKingaku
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
        Public ReadOnly Property KashiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKingaku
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
        Public ReadOnly Property IsZeinukiSeparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeinukiSeparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSearchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSearchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSearchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSearchCode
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
        Public ReadOnly Property KariKamokuCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuCodeChar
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
        Public ReadOnly Property KariHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSpaceHojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSpaceHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariProjectShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariProjectShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariYosoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariYosoKbn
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
        Public ReadOnly Property KariHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoHyojiName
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
        Public ReadOnly Property KariBumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKyotsuhiBumonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKyotsuhiBumon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbnName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbnName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbnName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbnName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiYukoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiYukoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuYukoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuYukoKbn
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
        Public ReadOnly Property KariSeikyuKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbnName3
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
        Public ReadOnly Property KashiKamokuCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuCodeChar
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
        Public ReadOnly Property KashiHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSpaceHojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSpaceHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiProjectShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiProjectShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiYosoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiYosoKbn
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
        Public ReadOnly Property KashiHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoHyojiName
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
        Public ReadOnly Property KashiBumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKyotsuhiBumonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKyotsuhiBumon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbnName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbnName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiYukoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiYukoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuYukoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuYukoKbn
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
        Public ReadOnly Property KashiSeikyuKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnName3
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
        Public ReadOnly Property FusenColorKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenColorKbnName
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
        Public ReadOnly Property ShohizeiTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiKingaku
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
        Public ReadOnly Property OutputKariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputKariKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputKashiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputKashiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputKariShohizeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputKariShohizeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutputKashiShohizeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputKashiShohizeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsMenzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMenzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariTotalSeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiTotalSeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiTotalSeifuKbn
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
        Public ReadOnly Property KariSeikyuControlKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuControlKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuControlKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuControlKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FintechKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFintechKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TorihikisakiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorihikisakiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZaiShiwakeDenpyoRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer, ByVal DeleteKbn As Boolean, ByVal KessanKbn As String, ByVal NaibuTorihikiKbn As Boolean, ByVal InputSortNumber As Integer, ByVal DenpyoNumber As Integer, ByVal DenpyoDate As Date, ByVal KariKamokuNaibuID As Integer, ByVal KariHojoNaibuID As Integer, ByVal KariBumonNaibuID As Integer, ByVal KariKingaku As Decimal, ByVal KariHasseigaku As Decimal, ByVal KariKariUkeShohizei As Decimal, ByVal KariKariBaraiShohizei As Decimal, ByVal KariInputKbn As String, ByVal KariZeiritsuKbn As String, ByVal KariKazeiKbn As Integer, ByVal KariSeikyuKbn As String, ByVal KashiKamokuNaibuID As Integer, ByVal KashiHojoNaibuID As Integer, ByVal KashiBumonNaibuID As Integer, ByVal KashiKingaku As Decimal, ByVal KashiHasseigaku As Decimal, ByVal KashiKariUkeShohizei As Decimal, ByVal KashiKariBaraiShohizei As Decimal, ByVal KashiInputKbn As String, ByVal KashiZeiritsuKbn As String, ByVal KashiKazeiKbn As Integer, ByVal KashiSeikyuKbn As String, ByVal Kingaku As Decimal, ByVal Tekiyo As String, ByVal KakuninMarkNaibuID As String, ByVal InputStyleKbn As String, ByVal ModeKbn As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal TokureiName As String, ByVal IsZeigakuOverWrite As Boolean, ByVal IsZeigakuDenpyoOmit As Boolean, ByVal IsZeinukiSeparation As Boolean, ByVal KariSearchCode As String, ByVal KashiSearchCode As String, ByVal KariKamokuCode As Integer, ByVal KariKamokuCodeChar As String, ByVal KariKamokuName As String, ByVal KariHyojiName As String, ByVal KariHojoShiyoKbn As Boolean, ByVal KariSpaceHojoShiyoKbn As Boolean, ByVal KariBumonShiyoKbn As Boolean, ByVal KariProjectShiyoKbn As Boolean, ByVal KariKariKashiKbn As String, ByVal KariYosoKbn As String, ByVal KariHojoCode As String, ByVal KariHojoName As String, ByVal KariHojoHyojiName As String, ByVal KariBumonCode As String, ByVal KariBumonName As String, ByVal KariKyotsuhiBumon As String, ByVal KariInputKbnName1 As String, ByVal KariInputKbnName2 As String, ByVal KariInputKbnName3 As String, ByVal KariZeiritsu As Decimal, ByVal KariZeiritsuName As String, ByVal KariKazeiKbnName1 As String, ByVal KariKazeiKbnName2 As String, ByVal KariKazeiKbnName3 As String, ByVal KariKazeiYukoKbn As Boolean, ByVal KariSeikyuYukoKbn As Boolean, ByVal KariSeikyuKbnCode As Integer, ByVal KariSeikyuKbnName As String, ByVal KariSeikyuKbnName2 As String, ByVal KariSeikyuKbnName3 As String, ByVal KashiKamokuCode As Integer, ByVal KashiKamokuCodeChar As String, ByVal KashiKamokuName As String, ByVal KashiHyojiName As String, ByVal KashiHojoShiyoKbn As Boolean, ByVal KashiSpaceHojoShiyoKbn As Boolean, ByVal KashiBumonShiyoKbn As Boolean, ByVal KashiProjectShiyoKbn As Boolean, ByVal KashiKariKashiKbn As String, ByVal KashiYosoKbn As String, ByVal KashiHojoCode As String, ByVal KashiHojoName As String, ByVal KashiHojoHyojiName As String, ByVal KashiBumonCode As String, ByVal KashiBumonName As String, ByVal KashiKyotsuhiBumon As String, ByVal KashiInputKbnName1 As String, ByVal KashiInputKbnName2 As String, ByVal KashiInputKbnName3 As String, ByVal KashiZeiritsu As Decimal, ByVal KashiZeiritsuName As String, ByVal KashiKazeiKbnName1 As String, ByVal KashiKazeiKbnName2 As String, ByVal KashiKazeiKbnName3 As String, ByVal KashiKazeiYukoKbn As Boolean, ByVal KashiSeikyuYukoKbn As Boolean, ByVal KashiSeikyuKbnCode As Integer, ByVal KashiSeikyuKbnName As String, ByVal KashiSeikyuKbnName2 As String, ByVal KashiSeikyuKbnName3 As String, ByVal FusenTitle As String, ByVal FusenText As String, ByVal FusenColorKbn As Integer, ByVal FusenColorKbnName As String, ByVal KakuninMarkName As String, ByVal ShohizeiTorihikiKbn As String, ByVal ZeikomiKingaku As Decimal, ByVal ShohizeiKingaku As Decimal, ByVal OutputKariKingaku As Decimal, ByVal OutputKashiKingaku As Decimal, ByVal OutputKariShohizeigaku As Decimal, ByVal OutputKashiShohizeigaku As Decimal, ByVal IsMenzei As Boolean, ByVal KariTotalSeifuKbn As String, ByVal KashiTotalSeifuKbn As String, ByVal ShirekojoAnbunKbn As Boolean, ByVal KariSeikyuControlKbn As String, ByVal KashiSeikyuControlKbn As String, ByVal FintechKey As String, ByVal TorihikisakiNaibuID As Integer) As V_ZaiShiwakeDenpyoRow
            Dim rowV_ZaiShiwakeDenpyoRow As V_ZaiShiwakeDenpyoRow = CType(Me.NewRow,V_ZaiShiwakeDenpyoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, IsZeinukiSeparation, KariSearchCode, KashiSearchCode, KariKamokuCode, KariKamokuCodeChar, KariKamokuName, KariHyojiName, KariHojoShiyoKbn, KariSpaceHojoShiyoKbn, KariBumonShiyoKbn, KariProjectShiyoKbn, KariKariKashiKbn, KariYosoKbn, KariHojoCode, KariHojoName, KariHojoHyojiName, KariBumonCode, KariBumonName, KariKyotsuhiBumon, KariInputKbnName1, KariInputKbnName2, KariInputKbnName3, KariZeiritsu, KariZeiritsuName, KariKazeiKbnName1, KariKazeiKbnName2, KariKazeiKbnName3, KariKazeiYukoKbn, KariSeikyuYukoKbn, KariSeikyuKbnCode, KariSeikyuKbnName, KariSeikyuKbnName2, KariSeikyuKbnName3, KashiKamokuCode, KashiKamokuCodeChar, KashiKamokuName, KashiHyojiName, KashiHojoShiyoKbn, KashiSpaceHojoShiyoKbn, KashiBumonShiyoKbn, KashiProjectShiyoKbn, KashiKariKashiKbn, KashiYosoKbn, KashiHojoCode, KashiHojoName, KashiHojoHyojiName, KashiBumonCode, KashiBumonName, KashiKyotsuhiBumon, KashiInputKbnName1, KashiInputKbnName2, KashiInputKbnName3, KashiZeiritsu, KashiZeiritsuName, KashiKazeiKbnName1, KashiKazeiKbnName2, KashiKazeiKbnName3, KashiKazeiYukoKbn, KashiSeikyuYukoKbn, KashiSeikyuKbnCode, KashiSeikyuKbnName, KashiSeikyuKbnName2, KashiSeikyuKbnName3, FusenTitle, FusenText, FusenColorKbn, FusenColorKbnName, KakuninMarkName, ShohizeiTorihikiKbn, ZeikomiKingaku, ShohizeiKingaku, OutputKariKingaku, OutputKashiKingaku, OutputKariShohizeigaku, OutputKashiShohizeigaku, IsMenzei, KariTotalSeifuKbn, KashiTotalSeifuKbn, ShirekojoAnbunKbn, KariSeikyuControlKbn, KashiSeikyuControlKbn, FintechKey, TorihikisakiNaibuID}
            rowV_ZaiShiwakeDenpyoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZaiShiwakeDenpyoRow)
            Return rowV_ZaiShiwakeDenpyoRow
        End Function
    End Class
    
    Partial Public Class V_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFintechKey() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.FintechKeyColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FintechKeyColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FintechKey() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.FintechKeyColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'FintechKey' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FintechKeyColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorihikisakiNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.TorihikisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.TorihikisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikisakiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.TorihikisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'TorihikisakiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.TorihikisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHasseigakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariUkeShohizeiNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariBaraiShohizeiNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHasseigakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariUkeShohizeiNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariBaraiShohizeiNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuninMarkNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuninMarkNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputStyleKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.InputStyleKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputStyleKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModeKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.ModeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModeKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.ModeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.TokureiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.TokureiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuOverWriteNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuOverWriteNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuDenpyoOmitNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuDenpyoOmitNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeinukiSeparationNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeinukiSeparationNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSearchCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSearchCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSearchCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSearchCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSearchCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSearchCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSearchCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSearchCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuCodeCharNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHyojiNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSpaceHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSpaceHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSpaceHojoShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSpaceHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariBumonShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariProjectShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariProjectShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariProjectShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariProjectShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariKashiKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariYosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariYosoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariYosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHojoHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoHyojiNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariBumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKyotsuhiBumonNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKyotsuhiBumonColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKyotsuhiBumonNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKyotsuhiBumonColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnName1Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnName1Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnName2Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnName3Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnName1Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnName1Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnName2Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnName3Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiYukoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKazeiYukoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiYukoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiYukoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuYukoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuYukoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuYukoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuYukoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnName2Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnName3Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuCodeCharNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHyojiNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSpaceHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSpaceHojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSpaceHojoShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSpaceHojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiBumonShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiProjectShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiProjectShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiProjectShiyoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiProjectShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariKashiKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiYosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiYosoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiYosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiHojoHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoHyojiNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKyotsuhiBumonNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKyotsuhiBumonColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKyotsuhiBumonNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKyotsuhiBumonColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnName1Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnName1Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnName2Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnName3Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnName1Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnName1Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnName2Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnName3Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiYukoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiYukoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiYukoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiYukoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuYukoKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuYukoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuYukoKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuYukoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnCodeNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnName2Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnName3Null() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnName3Null()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenTitleNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.FusenTitleColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenTitleNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.FusenTitleColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenTextNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.FusenTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenTextNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.FusenTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenColorKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenColorKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenColorKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenColorKbnNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuninMarkNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuninMarkNameNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.ShohizeiTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiTorihikiKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.ShohizeiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.OutputKariKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKariKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.OutputKashiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKashiKingakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKariShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.OutputKariShohizeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKariShohizeigakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariShohizeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOutputKashiShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.OutputKashiShohizeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOutputKashiShohizeigakuNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiShohizeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsMenzeiNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.IsMenzeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsMenzeiNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.IsMenzeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariTotalSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariTotalSeifuKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariTotalSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiTotalSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiTotalSeifuKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiTotalSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShirekojoAnbunKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.ShirekojoAnbunKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShirekojoAnbunKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.ShirekojoAnbunKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuControlKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuControlKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuControlKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuControlKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuControlKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuControlKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuControlKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuControlKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFintechKeyNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.FintechKeyColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFintechKeyNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.FintechKeyColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTorihikisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.TorihikisakiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTorihikisakiNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.TorihikisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class V_ZaiShiwakeDenpyoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_ZaiShiwakeDenpyoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As V_ZaiShiwakeDenpyoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As V_ZaiShiwakeDenpyoRow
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
