'------------------------------------------------------------------------------
' Typed DataSet CZaiJigyoBunruiCalcKekkaInfoData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiJigyoBunruiCalcKekkaInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiJigyoBunruiCalcKekkaInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiJigyoBunruiCalcKekkaInfoData"
    
    Private tableC_ZaiJigyoBunruiCalcKekkaInfo As C_ZaiJigyoBunruiCalcKekkaInfoDataTable
    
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
            If (Not (ds.Tables("C_ZaiJigyoBunruiCalcKekkaInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiJigyoBunruiCalcKekkaInfoDataTable(ds.Tables("C_ZaiJigyoBunruiCalcKekkaInfo")))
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
    Public ReadOnly Property C_ZaiJigyoBunruiCalcKekkaInfo() As C_ZaiJigyoBunruiCalcKekkaInfoDataTable
        Get
            Return Me.tableC_ZaiJigyoBunruiCalcKekkaInfo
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
        Dim cln As CZaiJigyoBunruiCalcKekkaInfoData = CType(MyBase.Clone,CZaiJigyoBunruiCalcKekkaInfoData)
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
            If (Not (ds.Tables("C_ZaiJigyoBunruiCalcKekkaInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiJigyoBunruiCalcKekkaInfoDataTable(ds.Tables("C_ZaiJigyoBunruiCalcKekkaInfo")))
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
        Me.tableC_ZaiJigyoBunruiCalcKekkaInfo = CType(MyBase.Tables("C_ZaiJigyoBunruiCalcKekkaInfo"),C_ZaiJigyoBunruiCalcKekkaInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiJigyoBunruiCalcKekkaInfo) Is Nothing) Then
                Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiJigyoBunruiCalcKekkaInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiJigyoBunruiCalcKekkaInfo = New C_ZaiJigyoBunruiCalcKekkaInfoDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiJigyoBunruiCalcKekkaInfo() As Boolean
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
        Dim ds As CZaiJigyoBunruiCalcKekkaInfoData = New CZaiJigyoBunruiCalcKekkaInfoData()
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
    Public Delegate Sub C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiJigyoBunruiCalcKekkaInfoRow)
        
        Private columnSanshutsu20 As Global.System.Data.DataColumn
        
        Private columnSanshutsu21 As Global.System.Data.DataColumn
        
        Private columnSanshutsu22 As Global.System.Data.DataColumn
        
        Private columnSanshutsu23 As Global.System.Data.DataColumn
        
        Private columnSanshutsu24 As Global.System.Data.DataColumn
        
        Private columnSanshutsu25 As Global.System.Data.DataColumn
        
        Private columnSanshutsu26 As Global.System.Data.DataColumn
        
        Private columnSanshutsu27 As Global.System.Data.DataColumn
        
        Private columnSanshutsu28 As Global.System.Data.DataColumn
        
        Private columnSanshutsu29 As Global.System.Data.DataColumn
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnSonotaKazeiUriage As Global.System.Data.DataColumn
        
        Private columnSonotaShohizei As Global.System.Data.DataColumn
        
        Private columnKazeiHyojunShohizei As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5 As Global.System.Data.DataColumn
        
        Private columnShohizei5 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4 As Global.System.Data.DataColumn
        
        Private columnShohizei4 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3 As Global.System.Data.DataColumn
        
        Private columnShohizei3 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2 As Global.System.Data.DataColumn
        
        Private columnShohizei2 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1 As Global.System.Data.DataColumn
        
        Private columnShohizei1 As Global.System.Data.DataColumn
        
        Private columnGokeiKazeiUriage As Global.System.Data.DataColumn
        
        Private columnUriageRate1 As Global.System.Data.DataColumn
        
        Private columnUriageRate2 As Global.System.Data.DataColumn
        
        Private columnUriageRate3 As Global.System.Data.DataColumn
        
        Private columnUriageRate4 As Global.System.Data.DataColumn
        
        Private columnUriageRate5 As Global.System.Data.DataColumn
        
        Private columnGokeiUriageRate As Global.System.Data.DataColumn
        
        Private columnGokeiShouhizei As Global.System.Data.DataColumn
        
        Private columnKasidaoreKaishuShohizei As Global.System.Data.DataColumn
        
        Private columnUriageTaikaHenkan As Global.System.Data.DataColumn
        
        Private columnKojoTaishouShiireZeigakuShohizei As Global.System.Data.DataColumn
        
        Private columnGensokuKeisanZeigaku As Global.System.Data.DataColumn
        
        Private columnTekiyoMinashiShiireRate As Global.System.Data.DataColumn
        
        Private columnSanshutsu19 As Global.System.Data.DataColumn
        
        Private columnJigyo2 As Global.System.Data.DataColumn
        
        Private columnKojoShohizei As Global.System.Data.DataColumn
        
        Private columnTekiyoKojoTaishoShiireZeigaku As Global.System.Data.DataColumn
        
        Private columnTekiyoKojoTaishoShiireZeigakuKbn As Global.System.Data.DataColumn
        
        Private columnJigyo1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiJigyoBunruiCalcKekkaInfo"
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
        Public ReadOnly Property Sanshutsu20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu29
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
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonotaKazeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKazeiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonotaShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiHyojunShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojunShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriage5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shohizei5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriage4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shohizei4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriage3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shohizei3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriage2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shohizei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriage1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shohizei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiKazeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiKazeiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageRate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageRate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageRate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageRate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageRate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageRate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageRate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageRate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageRate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageRate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiUriageRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiUriageRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiShouhizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiShouhizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasidaoreKaishuShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasidaoreKaishuShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageTaikaHenkanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageTaikaHenkan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoTaishouShiireZeigakuShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishouShiireZeigakuShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GensokuKeisanZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGensokuKeisanZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoMinashiShiireRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoMinashiShiireRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jigyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoKojoTaishoShiireZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKojoTaishoShiireZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoKojoTaishoShiireZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKojoTaishoShiireZeigakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jigyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiJigyoBunruiCalcKekkaInfoRow
            Get
                Return CType(Me.Rows(index),C_ZaiJigyoBunruiCalcKekkaInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfoRowChanging As C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfoRowChanged As C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfoRowDeleting As C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfoRowDeleted As C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiJigyoBunruiCalcKekkaInfoRow(ByVal row As C_ZaiJigyoBunruiCalcKekkaInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiJigyoBunruiCalcKekkaInfoRow(ByVal Sanshutsu20 As Decimal, ByVal Sanshutsu21 As Decimal, ByVal Sanshutsu22 As Decimal, ByVal Sanshutsu23 As Decimal, ByVal Sanshutsu24 As Decimal, ByVal Sanshutsu25 As Decimal, ByVal Sanshutsu26 As Decimal, ByVal Sanshutsu27 As Decimal, ByVal Sanshutsu28 As Decimal, ByVal Sanshutsu29 As Decimal, ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ZeiritsuKbn As String, ByVal SonotaKazeiUriage As Decimal, ByVal SonotaShohizei As Decimal, ByVal KazeiHyojunShohizei As Decimal, ByVal KazeiUriage5 As Decimal, ByVal Shohizei5 As Decimal, ByVal KazeiUriage4 As Decimal, ByVal Shohizei4 As Decimal, ByVal KazeiUriage3 As Decimal, ByVal Shohizei3 As Decimal, ByVal KazeiUriage2 As Decimal, ByVal Shohizei2 As Decimal, ByVal KazeiUriage1 As Decimal, ByVal Shohizei1 As Decimal, ByVal GokeiKazeiUriage As Decimal, ByVal UriageRate1 As Decimal, ByVal UriageRate2 As Decimal, ByVal UriageRate3 As Decimal, ByVal UriageRate4 As Decimal, ByVal UriageRate5 As Decimal, ByVal GokeiUriageRate As Decimal, ByVal GokeiShouhizei As Decimal, ByVal KasidaoreKaishuShohizei As Decimal, ByVal UriageTaikaHenkan As Decimal, ByVal KojoTaishouShiireZeigakuShohizei As Decimal, ByVal GensokuKeisanZeigaku As Decimal, ByVal TekiyoMinashiShiireRate As String, ByVal Sanshutsu19 As Decimal, ByVal Jigyo2 As String, ByVal KojoShohizei As Decimal, ByVal TekiyoKojoTaishoShiireZeigaku As Decimal, ByVal TekiyoKojoTaishoShiireZeigakuKbn As String, ByVal Jigyo1 As String) As C_ZaiJigyoBunruiCalcKekkaInfoRow
            Dim rowC_ZaiJigyoBunruiCalcKekkaInfoRow As C_ZaiJigyoBunruiCalcKekkaInfoRow = CType(Me.NewRow,C_ZaiJigyoBunruiCalcKekkaInfoRow)
            Dim columnValuesArray() As Object = New Object() {Sanshutsu20, Sanshutsu21, Sanshutsu22, Sanshutsu23, Sanshutsu24, Sanshutsu25, Sanshutsu26, Sanshutsu27, Sanshutsu28, Sanshutsu29, JimushoID, NaibuID, ZeiritsuKbn, SonotaKazeiUriage, SonotaShohizei, KazeiHyojunShohizei, KazeiUriage5, Shohizei5, KazeiUriage4, Shohizei4, KazeiUriage3, Shohizei3, KazeiUriage2, Shohizei2, KazeiUriage1, Shohizei1, GokeiKazeiUriage, UriageRate1, UriageRate2, UriageRate3, UriageRate4, UriageRate5, GokeiUriageRate, GokeiShouhizei, KasidaoreKaishuShohizei, UriageTaikaHenkan, KojoTaishouShiireZeigakuShohizei, GensokuKeisanZeigaku, TekiyoMinashiShiireRate, Sanshutsu19, Jigyo2, KojoShohizei, TekiyoKojoTaishoShiireZeigaku, TekiyoKojoTaishoShiireZeigakuKbn, Jigyo1}
            rowC_ZaiJigyoBunruiCalcKekkaInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiJigyoBunruiCalcKekkaInfoRow)
            Return rowC_ZaiJigyoBunruiCalcKekkaInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDZeiritsuKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ZeiritsuKbn As String) As C_ZaiJigyoBunruiCalcKekkaInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, ZeiritsuKbn}),C_ZaiJigyoBunruiCalcKekkaInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiJigyoBunruiCalcKekkaInfoDataTable = CType(MyBase.Clone,C_ZaiJigyoBunruiCalcKekkaInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiJigyoBunruiCalcKekkaInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSanshutsu20 = MyBase.Columns("Sanshutsu20")
            Me.columnSanshutsu21 = MyBase.Columns("Sanshutsu21")
            Me.columnSanshutsu22 = MyBase.Columns("Sanshutsu22")
            Me.columnSanshutsu23 = MyBase.Columns("Sanshutsu23")
            Me.columnSanshutsu24 = MyBase.Columns("Sanshutsu24")
            Me.columnSanshutsu25 = MyBase.Columns("Sanshutsu25")
            Me.columnSanshutsu26 = MyBase.Columns("Sanshutsu26")
            Me.columnSanshutsu27 = MyBase.Columns("Sanshutsu27")
            Me.columnSanshutsu28 = MyBase.Columns("Sanshutsu28")
            Me.columnSanshutsu29 = MyBase.Columns("Sanshutsu29")
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnSonotaKazeiUriage = MyBase.Columns("SonotaKazeiUriage")
            Me.columnSonotaShohizei = MyBase.Columns("SonotaShohizei")
            Me.columnKazeiHyojunShohizei = MyBase.Columns("KazeiHyojunShohizei")
            Me.columnKazeiUriage5 = MyBase.Columns("KazeiUriage5")
            Me.columnShohizei5 = MyBase.Columns("Shohizei5")
            Me.columnKazeiUriage4 = MyBase.Columns("KazeiUriage4")
            Me.columnShohizei4 = MyBase.Columns("Shohizei4")
            Me.columnKazeiUriage3 = MyBase.Columns("KazeiUriage3")
            Me.columnShohizei3 = MyBase.Columns("Shohizei3")
            Me.columnKazeiUriage2 = MyBase.Columns("KazeiUriage2")
            Me.columnShohizei2 = MyBase.Columns("Shohizei2")
            Me.columnKazeiUriage1 = MyBase.Columns("KazeiUriage1")
            Me.columnShohizei1 = MyBase.Columns("Shohizei1")
            Me.columnGokeiKazeiUriage = MyBase.Columns("GokeiKazeiUriage")
            Me.columnUriageRate1 = MyBase.Columns("UriageRate1")
            Me.columnUriageRate2 = MyBase.Columns("UriageRate2")
            Me.columnUriageRate3 = MyBase.Columns("UriageRate3")
            Me.columnUriageRate4 = MyBase.Columns("UriageRate4")
            Me.columnUriageRate5 = MyBase.Columns("UriageRate5")
            Me.columnGokeiUriageRate = MyBase.Columns("GokeiUriageRate")
            Me.columnGokeiShouhizei = MyBase.Columns("GokeiShouhizei")
            Me.columnKasidaoreKaishuShohizei = MyBase.Columns("KasidaoreKaishuShohizei")
            Me.columnUriageTaikaHenkan = MyBase.Columns("UriageTaikaHenkan")
            Me.columnKojoTaishouShiireZeigakuShohizei = MyBase.Columns("KojoTaishouShiireZeigakuShohizei")
            Me.columnGensokuKeisanZeigaku = MyBase.Columns("GensokuKeisanZeigaku")
            Me.columnTekiyoMinashiShiireRate = MyBase.Columns("TekiyoMinashiShiireRate")
            Me.columnSanshutsu19 = MyBase.Columns("Sanshutsu19")
            Me.columnJigyo2 = MyBase.Columns("Jigyo2")
            Me.columnKojoShohizei = MyBase.Columns("KojoShohizei")
            Me.columnTekiyoKojoTaishoShiireZeigaku = MyBase.Columns("TekiyoKojoTaishoShiireZeigaku")
            Me.columnTekiyoKojoTaishoShiireZeigakuKbn = MyBase.Columns("TekiyoKojoTaishoShiireZeigakuKbn")
            Me.columnJigyo1 = MyBase.Columns("Jigyo1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSanshutsu20 = New Global.System.Data.DataColumn("Sanshutsu20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu20)
            Me.columnSanshutsu21 = New Global.System.Data.DataColumn("Sanshutsu21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu21)
            Me.columnSanshutsu22 = New Global.System.Data.DataColumn("Sanshutsu22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu22)
            Me.columnSanshutsu23 = New Global.System.Data.DataColumn("Sanshutsu23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu23)
            Me.columnSanshutsu24 = New Global.System.Data.DataColumn("Sanshutsu24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu24)
            Me.columnSanshutsu25 = New Global.System.Data.DataColumn("Sanshutsu25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu25)
            Me.columnSanshutsu26 = New Global.System.Data.DataColumn("Sanshutsu26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu26)
            Me.columnSanshutsu27 = New Global.System.Data.DataColumn("Sanshutsu27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu27)
            Me.columnSanshutsu28 = New Global.System.Data.DataColumn("Sanshutsu28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu28)
            Me.columnSanshutsu29 = New Global.System.Data.DataColumn("Sanshutsu29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu29)
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnSonotaKazeiUriage = New Global.System.Data.DataColumn("SonotaKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKazeiUriage)
            Me.columnSonotaShohizei = New Global.System.Data.DataColumn("SonotaShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaShohizei)
            Me.columnKazeiHyojunShohizei = New Global.System.Data.DataColumn("KazeiHyojunShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojunShohizei)
            Me.columnKazeiUriage5 = New Global.System.Data.DataColumn("KazeiUriage5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage5)
            Me.columnShohizei5 = New Global.System.Data.DataColumn("Shohizei5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5)
            Me.columnKazeiUriage4 = New Global.System.Data.DataColumn("KazeiUriage4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage4)
            Me.columnShohizei4 = New Global.System.Data.DataColumn("Shohizei4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4)
            Me.columnKazeiUriage3 = New Global.System.Data.DataColumn("KazeiUriage3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage3)
            Me.columnShohizei3 = New Global.System.Data.DataColumn("Shohizei3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3)
            Me.columnKazeiUriage2 = New Global.System.Data.DataColumn("KazeiUriage2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage2)
            Me.columnShohizei2 = New Global.System.Data.DataColumn("Shohizei2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2)
            Me.columnKazeiUriage1 = New Global.System.Data.DataColumn("KazeiUriage1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage1)
            Me.columnShohizei1 = New Global.System.Data.DataColumn("Shohizei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1)
            Me.columnGokeiKazeiUriage = New Global.System.Data.DataColumn("GokeiKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiKazeiUriage)
            Me.columnUriageRate1 = New Global.System.Data.DataColumn("UriageRate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate1)
            Me.columnUriageRate2 = New Global.System.Data.DataColumn("UriageRate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate2)
            Me.columnUriageRate3 = New Global.System.Data.DataColumn("UriageRate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate3)
            Me.columnUriageRate4 = New Global.System.Data.DataColumn("UriageRate4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate4)
            Me.columnUriageRate5 = New Global.System.Data.DataColumn("UriageRate5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate5)
            Me.columnGokeiUriageRate = New Global.System.Data.DataColumn("GokeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiUriageRate)
            Me.columnGokeiShouhizei = New Global.System.Data.DataColumn("GokeiShouhizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiShouhizei)
            Me.columnKasidaoreKaishuShohizei = New Global.System.Data.DataColumn("KasidaoreKaishuShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasidaoreKaishuShohizei)
            Me.columnUriageTaikaHenkan = New Global.System.Data.DataColumn("UriageTaikaHenkan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTaikaHenkan)
            Me.columnKojoTaishouShiireZeigakuShohizei = New Global.System.Data.DataColumn("KojoTaishouShiireZeigakuShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishouShiireZeigakuShohizei)
            Me.columnGensokuKeisanZeigaku = New Global.System.Data.DataColumn("GensokuKeisanZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensokuKeisanZeigaku)
            Me.columnTekiyoMinashiShiireRate = New Global.System.Data.DataColumn("TekiyoMinashiShiireRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMinashiShiireRate)
            Me.columnSanshutsu19 = New Global.System.Data.DataColumn("Sanshutsu19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu19)
            Me.columnJigyo2 = New Global.System.Data.DataColumn("Jigyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyo2)
            Me.columnKojoShohizei = New Global.System.Data.DataColumn("KojoShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShohizei)
            Me.columnTekiyoKojoTaishoShiireZeigaku = New Global.System.Data.DataColumn("TekiyoKojoTaishoShiireZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKojoTaishoShiireZeigaku)
            Me.columnTekiyoKojoTaishoShiireZeigakuKbn = New Global.System.Data.DataColumn("TekiyoKojoTaishoShiireZeigakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKojoTaishoShiireZeigakuKbn)
            Me.columnJigyo1 = New Global.System.Data.DataColumn("Jigyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyo1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnZeiritsuKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnZeiritsuKbn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiJigyoBunruiCalcKekkaInfoRow() As C_ZaiJigyoBunruiCalcKekkaInfoRow
            Return CType(Me.NewRow,C_ZaiJigyoBunruiCalcKekkaInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiJigyoBunruiCalcKekkaInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiJigyoBunruiCalcKekkaInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiJigyoBunruiCalcKekkaInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfoRowChanged(Me, New C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiJigyoBunruiCalcKekkaInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfoRowChanging(Me, New C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiJigyoBunruiCalcKekkaInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfoRowDeleted(Me, New C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiJigyoBunruiCalcKekkaInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfoRowDeleting(Me, New C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiJigyoBunruiCalcKekkaInfoRow(ByVal row As C_ZaiJigyoBunruiCalcKekkaInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiJigyoBunruiCalcKekkaInfoData = New CZaiJigyoBunruiCalcKekkaInfoData()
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
            attribute2.FixedValue = "C_ZaiJigyoBunruiCalcKekkaInfoDataTable"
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
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiJigyoBunruiCalcKekkaInfo As C_ZaiJigyoBunruiCalcKekkaInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiJigyoBunruiCalcKekkaInfo = CType(Me.Table,C_ZaiJigyoBunruiCalcKekkaInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu20() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu20() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu21() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu21Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu21() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu22() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu22Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu22() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu23() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu23Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu23() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu24() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu24Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu24() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu25() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu25Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu25() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu26() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu26Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu26() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu27() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu27Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu27() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu28() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu28Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu28() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu29() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu29Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu29() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.ZeiritsuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKazeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKazeiUriage() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaKazeiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'SonotaKazeiUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'SonotaShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojunShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KazeiHyojunShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KazeiUriage5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Shohizei5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KazeiUriage4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Shohizei4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KazeiUriage3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Shohizei3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KazeiUriage2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Shohizei2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KazeiUriage1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Shohizei1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiKazeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiKazeiUriage() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiKazeiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'GokeiKazeiUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'UriageRate1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'UriageRate2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate3() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'UriageRate3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate4() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'UriageRate4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate5() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'UriageRate5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiUriageRate() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiUriageRate() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'GokeiUriageRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiShouhizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiShouhizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiShouhizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiShouhizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiShouhizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'GokeiShouhizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiShouhizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasidaoreKaishuShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasidaoreKaishuShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KasidaoreKaishuShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTaikaHenkan() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageTaikaHenkanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageTaikaHenkanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTaikaHenkan() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageTaikaHenkanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'UriageTaikaHenkan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageTaikaHenkanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishouShiireZeigakuShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishouShiireZeigakuShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KojoTaishouShiireZeigakuShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGensokuKeisanZeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GensokuKeisanZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'GensokuKeisanZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoMinashiShiireRate() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoMinashiShiireRate() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'TekiyoMinashiShiireRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu19() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu19() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Sanshutsu19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Jigyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'KojoShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKojoTaishoShiireZeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKojoTaishoShiireZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'TekiyoKojoTaishoShiireZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKojoTaishoShiireZeigakuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKojoTaishoShiireZeigakuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'TekiyoKojoTaishoShiireZeigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo' にある列 'Jigyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu20Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu20Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu20Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu21Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu21Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu21Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu22Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu22Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu22Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu23Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu23Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu23Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu23Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu24Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu24Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu24Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu25Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu25Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu25Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu25Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu26Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu26Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu26Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu26Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu27Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu27Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu27Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu27Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu28Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu28Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu28Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu28Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu29Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu29Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu29Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu29Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSonotaKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaKazeiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSonotaKazeiUriageNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaKazeiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSonotaShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSonotaShohizeiNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.SonotaShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiHyojunShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiHyojunShohizeiNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriage5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriage5Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizei5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizei5Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriage4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriage4Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizei4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizei4Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriage3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriage3Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizei3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizei3Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriage2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriage2Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizei2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizei2Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriage1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriage1Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KazeiUriage1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizei1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizei1Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Shohizei1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiKazeiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiKazeiUriageNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiKazeiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageRate1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageRate1Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageRate2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageRate2Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageRate3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageRate3Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageRate4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageRate4Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageRate5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageRate5Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageRate5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiUriageRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiUriageRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiUriageRateNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiUriageRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiShouhizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiShouhizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiShouhizeiNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GokeiShouhizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasidaoreKaishuShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasidaoreKaishuShohizeiNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageTaikaHenkanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageTaikaHenkanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageTaikaHenkanNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.UriageTaikaHenkanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTaishouShiireZeigakuShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTaishouShiireZeigakuShohizeiNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGensokuKeisanZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGensokuKeisanZeigakuNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoMinashiShiireRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoMinashiShiireRateNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsu19Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu19Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsu19Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Sanshutsu19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyo2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyo2Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShohizeiNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.KojoShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoKojoTaishoShiireZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoKojoTaishoShiireZeigakuNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoKojoTaishoShiireZeigakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoKojoTaishoShiireZeigakuKbnNull()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyo1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyo1Null()
            Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo.Jigyo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiJigyoBunruiCalcKekkaInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiJigyoBunruiCalcKekkaInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiJigyoBunruiCalcKekkaInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiJigyoBunruiCalcKekkaInfoRow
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
