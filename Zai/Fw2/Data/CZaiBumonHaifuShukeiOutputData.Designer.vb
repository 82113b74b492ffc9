'------------------------------------------------------------------------------
' Typed DataSet CZaiBumonHaifuShukeiOutputData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonHaifuShukeiOutputData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiBumonHaifuShukeiOutputData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiBumonHaifuShukeiOutputData"
    
    Private tableM_CmmZaiKomonsakiBumonInfo As M_CmmZaiKomonsakiBumonInfoDataTable
    
    Private tableC_ZaiBumonHaifuShukeiOutput As C_ZaiBumonHaifuShukeiOutputDataTable
    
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
            If (Not (ds.Tables("M_CmmZaiKomonsakiBumonInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_CmmZaiKomonsakiBumonInfoDataTable(ds.Tables("M_CmmZaiKomonsakiBumonInfo")))
            End If
            If (Not (ds.Tables("C_ZaiBumonHaifuShukeiOutput")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonHaifuShukeiOutputDataTable(ds.Tables("C_ZaiBumonHaifuShukeiOutput")))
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
    Public ReadOnly Property M_CmmZaiKomonsakiBumonInfo() As M_CmmZaiKomonsakiBumonInfoDataTable
        Get
            Return Me.tableM_CmmZaiKomonsakiBumonInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiBumonHaifuShukeiOutput() As C_ZaiBumonHaifuShukeiOutputDataTable
        Get
            Return Me.tableC_ZaiBumonHaifuShukeiOutput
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
        Dim cln As CZaiBumonHaifuShukeiOutputData = CType(MyBase.Clone,CZaiBumonHaifuShukeiOutputData)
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
            If (Not (ds.Tables("M_CmmZaiKomonsakiBumonInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_CmmZaiKomonsakiBumonInfoDataTable(ds.Tables("M_CmmZaiKomonsakiBumonInfo")))
            End If
            If (Not (ds.Tables("C_ZaiBumonHaifuShukeiOutput")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonHaifuShukeiOutputDataTable(ds.Tables("C_ZaiBumonHaifuShukeiOutput")))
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
        Me.tableM_CmmZaiKomonsakiBumonInfo = CType(MyBase.Tables("M_CmmZaiKomonsakiBumonInfo"),M_CmmZaiKomonsakiBumonInfoDataTable)
        Me.tableC_ZaiBumonHaifuShukeiOutput = CType(MyBase.Tables("C_ZaiBumonHaifuShukeiOutput"),C_ZaiBumonHaifuShukeiOutputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmZaiKomonsakiBumonInfo) Is Nothing) Then
                Me.tableM_CmmZaiKomonsakiBumonInfo.InitVars
            End If
            If (Not (Me.tableC_ZaiBumonHaifuShukeiOutput) Is Nothing) Then
                Me.tableC_ZaiBumonHaifuShukeiOutput.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiBumonHaifuShukeiOutputData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmZaiKomonsakiBumonInfo = New M_CmmZaiKomonsakiBumonInfoDataTable()
        MyBase.Tables.Add(Me.tableM_CmmZaiKomonsakiBumonInfo)
        Me.tableC_ZaiBumonHaifuShukeiOutput = New C_ZaiBumonHaifuShukeiOutputDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonHaifuShukeiOutput)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_CmmZaiKomonsakiBumonInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonHaifuShukeiOutput() As Boolean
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
        Dim ds As CZaiBumonHaifuShukeiOutputData = New CZaiBumonHaifuShukeiOutputData()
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
    Public Delegate Sub M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_CmmZaiKomonsakiBumonInfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiBumonHaifuShukeiOutputRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonHaifuShukeiOutputRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_CmmZaiKomonsakiBumonInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmZaiKomonsakiBumonInfoRow)
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnKyotsuhiBumon As Global.System.Data.DataColumn
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoKbn As Global.System.Data.DataColumn
        
        Private columnSortNumber As Global.System.Data.DataColumn
        
        Private columnBumonLevel As Global.System.Data.DataColumn
        
        Private columnParentBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonName As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnFurigana As Global.System.Data.DataColumn
        
        Private columnHaifuGakuKbn As Global.System.Data.DataColumn
        
        Private columnProjectHaifuKijunCode As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku1 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku1 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku2 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku2 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku3 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku3 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku4 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku4 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku5 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku5 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku6 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmZaiKomonsakiBumonInfo"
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
        Public ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyotsuhiBumonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyotsuhiBumon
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
        Public ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName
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
        Public ReadOnly Property FuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectHaifuKijunCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectHaifuKijunCode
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
        Public ReadOnly Property TogetsuKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku6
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmZaiKomonsakiBumonInfoRow
            Get
                Return CType(Me.Rows(index),M_CmmZaiKomonsakiBumonInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowChanging As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowChanged As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowDeleting As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowDeleted As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_CmmZaiKomonsakiBumonInfoRow(ByVal row As M_CmmZaiKomonsakiBumonInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_CmmZaiKomonsakiBumonInfoRow(ByVal BumonCode As String, ByVal KyotsuhiBumon As String, ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal JigyoKbn As Integer, ByVal SortNumber As Integer, ByVal BumonLevel As String, ByVal ParentBumonNaibuID As Integer, ByVal BumonName As String, ByVal RowVersion() As Byte, ByVal Furigana As String, ByVal HaifuGakuKbn As String, ByVal ProjectHaifuKijunCode As String, ByVal KamokuName As String, ByVal TogetsuKingaku1 As String, ByVal RuikeiKingaku1 As Decimal, ByVal TogetsuKingaku2 As String, ByVal RuikeiKingaku2 As Decimal, ByVal TogetsuKingaku3 As String, ByVal RuikeiKingaku3 As Decimal, ByVal TogetsuKingaku4 As String, ByVal RuikeiKingaku4 As Decimal, ByVal TogetsuKingaku5 As String, ByVal RuikeiKingaku5 As Decimal, ByVal TogetsuKingaku6 As String, ByVal RuikeiKingaku6 As Decimal) As M_CmmZaiKomonsakiBumonInfoRow
            Dim rowM_CmmZaiKomonsakiBumonInfoRow As M_CmmZaiKomonsakiBumonInfoRow = CType(Me.NewRow,M_CmmZaiKomonsakiBumonInfoRow)
            Dim columnValuesArray() As Object = New Object() {BumonCode, KyotsuhiBumon, JimushoID, NaibuID, BumonNaibuID, JigyoKbn, SortNumber, BumonLevel, ParentBumonNaibuID, BumonName, RowVersion, Furigana, HaifuGakuKbn, ProjectHaifuKijunCode, KamokuName, TogetsuKingaku1, RuikeiKingaku1, TogetsuKingaku2, RuikeiKingaku2, TogetsuKingaku3, RuikeiKingaku3, TogetsuKingaku4, RuikeiKingaku4, TogetsuKingaku5, RuikeiKingaku5, TogetsuKingaku6, RuikeiKingaku6}
            rowM_CmmZaiKomonsakiBumonInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_CmmZaiKomonsakiBumonInfoRow)
            Return rowM_CmmZaiKomonsakiBumonInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDBumonNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer) As M_CmmZaiKomonsakiBumonInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, BumonNaibuID}),M_CmmZaiKomonsakiBumonInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmZaiKomonsakiBumonInfoDataTable = CType(MyBase.Clone,M_CmmZaiKomonsakiBumonInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmZaiKomonsakiBumonInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnKyotsuhiBumon = MyBase.Columns("KyotsuhiBumon")
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnJigyoKbn = MyBase.Columns("JigyoKbn")
            Me.columnSortNumber = MyBase.Columns("SortNumber")
            Me.columnBumonLevel = MyBase.Columns("BumonLevel")
            Me.columnParentBumonNaibuID = MyBase.Columns("ParentBumonNaibuID")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnHaifuGakuKbn = MyBase.Columns("HaifuGakuKbn")
            Me.columnProjectHaifuKijunCode = MyBase.Columns("ProjectHaifuKijunCode")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnTogetsuKingaku1 = MyBase.Columns("TogetsuKingaku1")
            Me.columnRuikeiKingaku1 = MyBase.Columns("RuikeiKingaku1")
            Me.columnTogetsuKingaku2 = MyBase.Columns("TogetsuKingaku2")
            Me.columnRuikeiKingaku2 = MyBase.Columns("RuikeiKingaku2")
            Me.columnTogetsuKingaku3 = MyBase.Columns("TogetsuKingaku3")
            Me.columnRuikeiKingaku3 = MyBase.Columns("RuikeiKingaku3")
            Me.columnTogetsuKingaku4 = MyBase.Columns("TogetsuKingaku4")
            Me.columnRuikeiKingaku4 = MyBase.Columns("RuikeiKingaku4")
            Me.columnTogetsuKingaku5 = MyBase.Columns("TogetsuKingaku5")
            Me.columnRuikeiKingaku5 = MyBase.Columns("RuikeiKingaku5")
            Me.columnTogetsuKingaku6 = MyBase.Columns("TogetsuKingaku6")
            Me.columnRuikeiKingaku6 = MyBase.Columns("RuikeiKingaku6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnKyotsuhiBumon = New Global.System.Data.DataColumn("KyotsuhiBumon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyotsuhiBumon)
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnJigyoKbn = New Global.System.Data.DataColumn("JigyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn)
            Me.columnSortNumber = New Global.System.Data.DataColumn("SortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNumber)
            Me.columnBumonLevel = New Global.System.Data.DataColumn("BumonLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonLevel)
            Me.columnParentBumonNaibuID = New Global.System.Data.DataColumn("ParentBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentBumonNaibuID)
            Me.columnBumonName = New Global.System.Data.DataColumn("BumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnFurigana = New Global.System.Data.DataColumn("Furigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurigana)
            Me.columnHaifuGakuKbn = New Global.System.Data.DataColumn("HaifuGakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuGakuKbn)
            Me.columnProjectHaifuKijunCode = New Global.System.Data.DataColumn("ProjectHaifuKijunCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectHaifuKijunCode)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnTogetsuKingaku1 = New Global.System.Data.DataColumn("TogetsuKingaku1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku1)
            Me.columnRuikeiKingaku1 = New Global.System.Data.DataColumn("RuikeiKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku1)
            Me.columnTogetsuKingaku2 = New Global.System.Data.DataColumn("TogetsuKingaku2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku2)
            Me.columnRuikeiKingaku2 = New Global.System.Data.DataColumn("RuikeiKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku2)
            Me.columnTogetsuKingaku3 = New Global.System.Data.DataColumn("TogetsuKingaku3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku3)
            Me.columnRuikeiKingaku3 = New Global.System.Data.DataColumn("RuikeiKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku3)
            Me.columnTogetsuKingaku4 = New Global.System.Data.DataColumn("TogetsuKingaku4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku4)
            Me.columnRuikeiKingaku4 = New Global.System.Data.DataColumn("RuikeiKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku4)
            Me.columnTogetsuKingaku5 = New Global.System.Data.DataColumn("TogetsuKingaku5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku5)
            Me.columnRuikeiKingaku5 = New Global.System.Data.DataColumn("RuikeiKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku5)
            Me.columnTogetsuKingaku6 = New Global.System.Data.DataColumn("TogetsuKingaku6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku6)
            Me.columnRuikeiKingaku6 = New Global.System.Data.DataColumn("RuikeiKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnBumonNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnBumonNaibuID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_CmmZaiKomonsakiBumonInfoRow() As M_CmmZaiKomonsakiBumonInfoRow
            Return CType(Me.NewRow,M_CmmZaiKomonsakiBumonInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmZaiKomonsakiBumonInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmZaiKomonsakiBumonInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowChanged(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowChanging(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowDeleted(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowDeleting(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_CmmZaiKomonsakiBumonInfoRow(ByVal row As M_CmmZaiKomonsakiBumonInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonHaifuShukeiOutputData = New CZaiBumonHaifuShukeiOutputData()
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
            attribute2.FixedValue = "M_CmmZaiKomonsakiBumonInfoDataTable"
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
    Partial Public Class M_CmmZaiKomonsakiBumonInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_CmmZaiKomonsakiBumonInfo As M_CmmZaiKomonsakiBumonInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmZaiKomonsakiBumonInfo = CType(Me.Table,M_CmmZaiKomonsakiBumonInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyotsuhiBumon() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyotsuhiBumon() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KyotsuhiBumon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'JigyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSortNumber() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SortNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'SortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonLevel() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonLevel() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonLevel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NParentBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ParentBumonNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ParentBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurigana() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Furigana() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuGakuKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuGakuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HaifuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NProjectHaifuKijunCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ProjectHaifuKijunCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ProjectHaifuKijunCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku1() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TogetsuKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku1() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku2() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TogetsuKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku2() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku3() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TogetsuKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku3() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku4() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TogetsuKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku4() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku5() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TogetsuKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku5() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku6() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TogetsuKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku6() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyotsuhiBumonNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyotsuhiBumonNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNumberNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonLevelNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonLevelNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentBumonNaibuIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNameNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFuriganaNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuGakuKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectHaifuKijunCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectHaifuKijunCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku1Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku1Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku2Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku2Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku3Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku3Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku4Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku4Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku5Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku5Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku6Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TogetsuKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku6Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiBumonHaifuShukeiOutputDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonHaifuShukeiOutputRow)
        
        Private columnOyaBumonCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiBumonHaifuShukeiOutput"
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
        Public ReadOnly Property OyaBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOyaBumonCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonHaifuShukeiOutputRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonHaifuShukeiOutputRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifuShukeiOutputRowChanging As C_ZaiBumonHaifuShukeiOutputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifuShukeiOutputRowChanged As C_ZaiBumonHaifuShukeiOutputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifuShukeiOutputRowDeleting As C_ZaiBumonHaifuShukeiOutputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifuShukeiOutputRowDeleted As C_ZaiBumonHaifuShukeiOutputRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonHaifuShukeiOutputRow(ByVal row As C_ZaiBumonHaifuShukeiOutputRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonHaifuShukeiOutputRow(ByVal OyaBumonCode As String) As C_ZaiBumonHaifuShukeiOutputRow
            Dim rowC_ZaiBumonHaifuShukeiOutputRow As C_ZaiBumonHaifuShukeiOutputRow = CType(Me.NewRow,C_ZaiBumonHaifuShukeiOutputRow)
            Dim columnValuesArray() As Object = New Object() {OyaBumonCode}
            rowC_ZaiBumonHaifuShukeiOutputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonHaifuShukeiOutputRow)
            Return rowC_ZaiBumonHaifuShukeiOutputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonHaifuShukeiOutputDataTable = CType(MyBase.Clone,C_ZaiBumonHaifuShukeiOutputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonHaifuShukeiOutputDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOyaBumonCode = MyBase.Columns("OyaBumonCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOyaBumonCode = New Global.System.Data.DataColumn("OyaBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOyaBumonCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonHaifuShukeiOutputRow() As C_ZaiBumonHaifuShukeiOutputRow
            Return CType(Me.NewRow,C_ZaiBumonHaifuShukeiOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonHaifuShukeiOutputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonHaifuShukeiOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiBumonHaifuShukeiOutputRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifuShukeiOutputRowChanged(Me, New C_ZaiBumonHaifuShukeiOutputRowChangeEvent(CType(e.Row,C_ZaiBumonHaifuShukeiOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonHaifuShukeiOutputRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifuShukeiOutputRowChanging(Me, New C_ZaiBumonHaifuShukeiOutputRowChangeEvent(CType(e.Row,C_ZaiBumonHaifuShukeiOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonHaifuShukeiOutputRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifuShukeiOutputRowDeleted(Me, New C_ZaiBumonHaifuShukeiOutputRowChangeEvent(CType(e.Row,C_ZaiBumonHaifuShukeiOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonHaifuShukeiOutputRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifuShukeiOutputRowDeleting(Me, New C_ZaiBumonHaifuShukeiOutputRowChangeEvent(CType(e.Row,C_ZaiBumonHaifuShukeiOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonHaifuShukeiOutputRow(ByVal row As C_ZaiBumonHaifuShukeiOutputRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonHaifuShukeiOutputData = New CZaiBumonHaifuShukeiOutputData()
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
            attribute2.FixedValue = "C_ZaiBumonHaifuShukeiOutputDataTable"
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
    Partial Public Class C_ZaiBumonHaifuShukeiOutputRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonHaifuShukeiOutput As C_ZaiBumonHaifuShukeiOutputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonHaifuShukeiOutput = CType(Me.Table,C_ZaiBumonHaifuShukeiOutputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOyaBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifuShukeiOutput.OyaBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifuShukeiOutput.OyaBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OyaBumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifuShukeiOutput.OyaBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifuShukeiOutput' にある列 'OyaBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifuShukeiOutput.OyaBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOyaBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifuShukeiOutput.OyaBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOyaBumonCodeNull()
            Me(Me.tableC_ZaiBumonHaifuShukeiOutput.OyaBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_CmmZaiKomonsakiBumonInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_CmmZaiKomonsakiBumonInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_CmmZaiKomonsakiBumonInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_CmmZaiKomonsakiBumonInfoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonHaifuShukeiOutputRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiBumonHaifuShukeiOutputRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonHaifuShukeiOutputRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonHaifuShukeiOutputRow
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
