Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiShiwakeErrCheckData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiShiwakeErrCheckData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiShiwakeErrCheckData"
    
    Private tableM_ZaiShiwakeErrCheck As M_ZaiShiwakeErrCheckDataTable
    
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
            If (Not (ds.Tables("M_ZaiShiwakeErrCheck")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiShiwakeErrCheckDataTable(ds.Tables("M_ZaiShiwakeErrCheck")))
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
    Public ReadOnly Property M_ZaiShiwakeErrCheck() As M_ZaiShiwakeErrCheckDataTable
        Get
            Return Me.tableM_ZaiShiwakeErrCheck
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
        Dim cln As ZaiShiwakeErrCheckData = CType(MyBase.Clone,ZaiShiwakeErrCheckData)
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
            If (Not (ds.Tables("M_ZaiShiwakeErrCheck")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiShiwakeErrCheckDataTable(ds.Tables("M_ZaiShiwakeErrCheck")))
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
        Me.tableM_ZaiShiwakeErrCheck = CType(MyBase.Tables("M_ZaiShiwakeErrCheck"),M_ZaiShiwakeErrCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiShiwakeErrCheck) Is Nothing) Then
                Me.tableM_ZaiShiwakeErrCheck.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiShiwakeErrCheckData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiShiwakeErrCheck = New M_ZaiShiwakeErrCheckDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiShiwakeErrCheck)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiShiwakeErrCheck() As Boolean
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
        Dim ds As ZaiShiwakeErrCheckData = New ZaiShiwakeErrCheckData()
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
    Public Delegate Sub M_ZaiShiwakeErrCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiShiwakeErrCheckRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiShiwakeErrCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiShiwakeErrCheckRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnJikkoKbn As Global.System.Data.DataColumn
        
        Private columnSearchPatternName As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKariRonriKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnKessanShiwakeKbn As Global.System.Data.DataColumn
        
        Private columnDenpyoNumberFrom As Global.System.Data.DataColumn
        
        Private columnDenpyoNumberTo As Global.System.Data.DataColumn
        
        Private columnKingakuFrom As Global.System.Data.DataColumn
        
        Private columnKingakuTo As Global.System.Data.DataColumn
        
        Private columnTekiyo1 As Global.System.Data.DataColumn
        
        Private columnTekiyo2 As Global.System.Data.DataColumn
        
        Private columnTekiyo3 As Global.System.Data.DataColumn
        
        Private columnTekiyoRonriKbn As Global.System.Data.DataColumn
        
        Private columnBumonKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnBumonNaibuIDFrom As Global.System.Data.DataColumn
        
        Private columnBumonNaibuIDTo As Global.System.Data.DataColumn
        
        Private columnInputKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnInputMatchKbn As Global.System.Data.DataColumn
        
        Private columnInputKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuMatchKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnKazeiMatchKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKbnFrom As Global.System.Data.DataColumn
        
        Private columnKazeiKbnTo As Global.System.Data.DataColumn
        
        Private columnSeikyuKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnSeikyuMatchKbn As Global.System.Data.DataColumn
        
        Private columnSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnZeikomiSanmanKbn As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnSortNumber As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiShiwakeErrCheck"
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
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JikkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJikkoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SearchPatternNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearchPatternName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuNaibuIDFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuNaibuIDFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNaibuIDFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoNaibuIDFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuNaibuIDToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuNaibuIDTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNaibuIDToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoNaibuIDTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariRonriKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariRonriKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNaibuIDFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuNaibuIDFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNaibuIDFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoNaibuIDFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNaibuIDToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuNaibuIDTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNaibuIDToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoNaibuIDTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumberFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumberTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tekiyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tekiyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tekiyo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoRonriKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoRonriKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNaibuIDFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuIDFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNaibuIDToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuIDTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMatchKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuMatchKbn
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
        Public ReadOnly Property KazeiKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiMatchKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuMatchKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuMatchKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiSanmanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiSanmanKbn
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
        Public ReadOnly Property FusenColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenColorKbn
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
        Public ReadOnly Property NaibuTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuTorihikiKbn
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
        Public ReadOnly Property SortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortNumber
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiShiwakeErrCheckRow
            Get
                Return CType(Me.Rows(index),M_ZaiShiwakeErrCheckRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeErrCheckRowChanging As M_ZaiShiwakeErrCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeErrCheckRowChanged As M_ZaiShiwakeErrCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeErrCheckRowDeleting As M_ZaiShiwakeErrCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeErrCheckRowDeleted As M_ZaiShiwakeErrCheckRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiShiwakeErrCheckRow(ByVal row As M_ZaiShiwakeErrCheckRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiShiwakeErrCheckRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal SerialNumber As Integer,  _
                    ByVal JikkoKbn As String,  _
                    ByVal SearchPatternName As String,  _
                    ByVal KariKamokuNaibuIDFrom As Integer,  _
                    ByVal KariHojoNaibuIDFrom As Integer,  _
                    ByVal KariKamokuNaibuIDTo As Integer,  _
                    ByVal KariHojoNaibuIDTo As Integer,  _
                    ByVal KariRonriKbn As String,  _
                    ByVal KashiKamokuNaibuIDFrom As Integer,  _
                    ByVal KashiHojoNaibuIDFrom As Integer,  _
                    ByVal KashiKamokuNaibuIDTo As Integer,  _
                    ByVal KashiHojoNaibuIDTo As Integer,  _
                    ByVal KessanShiwakeKbn As String,  _
                    ByVal DenpyoNumberFrom As Integer,  _
                    ByVal DenpyoNumberTo As Integer,  _
                    ByVal KingakuFrom As Decimal,  _
                    ByVal KingakuTo As Decimal,  _
                    ByVal Tekiyo1 As String,  _
                    ByVal Tekiyo2 As String,  _
                    ByVal Tekiyo3 As String,  _
                    ByVal TekiyoRonriKbn As String,  _
                    ByVal BumonKariKashiKbn As String,  _
                    ByVal BumonNaibuIDFrom As Integer,  _
                    ByVal BumonNaibuIDTo As Integer,  _
                    ByVal InputKariKashiKbn As String,  _
                    ByVal InputMatchKbn As String,  _
                    ByVal InputKbn As String,  _
                    ByVal ZeiritsuKariKashiKbn As String,  _
                    ByVal ZeiritsuMatchKbn As String,  _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal KazeiKariKashiKbn As String,  _
                    ByVal KazeiMatchKbn As String,  _
                    ByVal KazeiKbnFrom As Integer,  _
                    ByVal KazeiKbnTo As Integer,  _
                    ByVal SeikyuKariKashiKbn As String,  _
                    ByVal SeikyuMatchKbn As String,  _
                    ByVal SeikyuKbn As String,  _
                    ByVal ZeikomiSanmanKbn As Integer,  _
                    ByVal KakuninMarkNaibuID As Integer,  _
                    ByVal FusenColorKbn As String,  _
                    ByVal FusenText As String,  _
                    ByVal NaibuTorihikiKbn As String,  _
                    ByVal DeleteKbn As String,  _
                    ByVal SortNumber As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal TokureiName As String) As M_ZaiShiwakeErrCheckRow
            Dim rowM_ZaiShiwakeErrCheckRow As M_ZaiShiwakeErrCheckRow = CType(Me.NewRow,M_ZaiShiwakeErrCheckRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, JikkoKbn, SearchPatternName, KariKamokuNaibuIDFrom, KariHojoNaibuIDFrom, KariKamokuNaibuIDTo, KariHojoNaibuIDTo, KariRonriKbn, KashiKamokuNaibuIDFrom, KashiHojoNaibuIDFrom, KashiKamokuNaibuIDTo, KashiHojoNaibuIDTo, KessanShiwakeKbn, DenpyoNumberFrom, DenpyoNumberTo, KingakuFrom, KingakuTo, Tekiyo1, Tekiyo2, Tekiyo3, TekiyoRonriKbn, BumonKariKashiKbn, BumonNaibuIDFrom, BumonNaibuIDTo, InputKariKashiKbn, InputMatchKbn, InputKbn, ZeiritsuKariKashiKbn, ZeiritsuMatchKbn, ZeiritsuKbn, KazeiKariKashiKbn, KazeiMatchKbn, KazeiKbnFrom, KazeiKbnTo, SeikyuKariKashiKbn, SeikyuMatchKbn, SeikyuKbn, ZeikomiSanmanKbn, KakuninMarkNaibuID, FusenColorKbn, FusenText, NaibuTorihikiKbn, DeleteKbn, SortNumber, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName}
            rowM_ZaiShiwakeErrCheckRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiShiwakeErrCheckRow)
            Return rowM_ZaiShiwakeErrCheckRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDSerialNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SerialNumber As Integer) As M_ZaiShiwakeErrCheckRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, SerialNumber}),M_ZaiShiwakeErrCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiShiwakeErrCheckDataTable = CType(MyBase.Clone,M_ZaiShiwakeErrCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiShiwakeErrCheckDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnJikkoKbn = MyBase.Columns("JikkoKbn")
            Me.columnSearchPatternName = MyBase.Columns("SearchPatternName")
            Me.columnKariKamokuNaibuIDFrom = MyBase.Columns("KariKamokuNaibuIDFrom")
            Me.columnKariHojoNaibuIDFrom = MyBase.Columns("KariHojoNaibuIDFrom")
            Me.columnKariKamokuNaibuIDTo = MyBase.Columns("KariKamokuNaibuIDTo")
            Me.columnKariHojoNaibuIDTo = MyBase.Columns("KariHojoNaibuIDTo")
            Me.columnKariRonriKbn = MyBase.Columns("KariRonriKbn")
            Me.columnKashiKamokuNaibuIDFrom = MyBase.Columns("KashiKamokuNaibuIDFrom")
            Me.columnKashiHojoNaibuIDFrom = MyBase.Columns("KashiHojoNaibuIDFrom")
            Me.columnKashiKamokuNaibuIDTo = MyBase.Columns("KashiKamokuNaibuIDTo")
            Me.columnKashiHojoNaibuIDTo = MyBase.Columns("KashiHojoNaibuIDTo")
            Me.columnKessanShiwakeKbn = MyBase.Columns("KessanShiwakeKbn")
            Me.columnDenpyoNumberFrom = MyBase.Columns("DenpyoNumberFrom")
            Me.columnDenpyoNumberTo = MyBase.Columns("DenpyoNumberTo")
            Me.columnKingakuFrom = MyBase.Columns("KingakuFrom")
            Me.columnKingakuTo = MyBase.Columns("KingakuTo")
            Me.columnTekiyo1 = MyBase.Columns("Tekiyo1")
            Me.columnTekiyo2 = MyBase.Columns("Tekiyo2")
            Me.columnTekiyo3 = MyBase.Columns("Tekiyo3")
            Me.columnTekiyoRonriKbn = MyBase.Columns("TekiyoRonriKbn")
            Me.columnBumonKariKashiKbn = MyBase.Columns("BumonKariKashiKbn")
            Me.columnBumonNaibuIDFrom = MyBase.Columns("BumonNaibuIDFrom")
            Me.columnBumonNaibuIDTo = MyBase.Columns("BumonNaibuIDTo")
            Me.columnInputKariKashiKbn = MyBase.Columns("InputKariKashiKbn")
            Me.columnInputMatchKbn = MyBase.Columns("InputMatchKbn")
            Me.columnInputKbn = MyBase.Columns("InputKbn")
            Me.columnZeiritsuKariKashiKbn = MyBase.Columns("ZeiritsuKariKashiKbn")
            Me.columnZeiritsuMatchKbn = MyBase.Columns("ZeiritsuMatchKbn")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnKazeiKariKashiKbn = MyBase.Columns("KazeiKariKashiKbn")
            Me.columnKazeiMatchKbn = MyBase.Columns("KazeiMatchKbn")
            Me.columnKazeiKbnFrom = MyBase.Columns("KazeiKbnFrom")
            Me.columnKazeiKbnTo = MyBase.Columns("KazeiKbnTo")
            Me.columnSeikyuKariKashiKbn = MyBase.Columns("SeikyuKariKashiKbn")
            Me.columnSeikyuMatchKbn = MyBase.Columns("SeikyuMatchKbn")
            Me.columnSeikyuKbn = MyBase.Columns("SeikyuKbn")
            Me.columnZeikomiSanmanKbn = MyBase.Columns("ZeikomiSanmanKbn")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnSortNumber = MyBase.Columns("SortNumber")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnJikkoKbn = New Global.System.Data.DataColumn("JikkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikkoKbn)
            Me.columnSearchPatternName = New Global.System.Data.DataColumn("SearchPatternName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchPatternName)
            Me.columnKariKamokuNaibuIDFrom = New Global.System.Data.DataColumn("KariKamokuNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuIDFrom)
            Me.columnKariHojoNaibuIDFrom = New Global.System.Data.DataColumn("KariHojoNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuIDFrom)
            Me.columnKariKamokuNaibuIDTo = New Global.System.Data.DataColumn("KariKamokuNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuIDTo)
            Me.columnKariHojoNaibuIDTo = New Global.System.Data.DataColumn("KariHojoNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuIDTo)
            Me.columnKariRonriKbn = New Global.System.Data.DataColumn("KariRonriKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariRonriKbn)
            Me.columnKashiKamokuNaibuIDFrom = New Global.System.Data.DataColumn("KashiKamokuNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuNaibuIDFrom)
            Me.columnKashiHojoNaibuIDFrom = New Global.System.Data.DataColumn("KashiHojoNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoNaibuIDFrom)
            Me.columnKashiKamokuNaibuIDTo = New Global.System.Data.DataColumn("KashiKamokuNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuNaibuIDTo)
            Me.columnKashiHojoNaibuIDTo = New Global.System.Data.DataColumn("KashiHojoNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoNaibuIDTo)
            Me.columnKessanShiwakeKbn = New Global.System.Data.DataColumn("KessanShiwakeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanShiwakeKbn)
            Me.columnDenpyoNumberFrom = New Global.System.Data.DataColumn("DenpyoNumberFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumberFrom)
            Me.columnDenpyoNumberTo = New Global.System.Data.DataColumn("DenpyoNumberTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumberTo)
            Me.columnKingakuFrom = New Global.System.Data.DataColumn("KingakuFrom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuFrom)
            Me.columnKingakuTo = New Global.System.Data.DataColumn("KingakuTo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuTo)
            Me.columnTekiyo1 = New Global.System.Data.DataColumn("Tekiyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo1)
            Me.columnTekiyo2 = New Global.System.Data.DataColumn("Tekiyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo2)
            Me.columnTekiyo3 = New Global.System.Data.DataColumn("Tekiyo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo3)
            Me.columnTekiyoRonriKbn = New Global.System.Data.DataColumn("TekiyoRonriKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoRonriKbn)
            Me.columnBumonKariKashiKbn = New Global.System.Data.DataColumn("BumonKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonKariKashiKbn)
            Me.columnBumonNaibuIDFrom = New Global.System.Data.DataColumn("BumonNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuIDFrom)
            Me.columnBumonNaibuIDTo = New Global.System.Data.DataColumn("BumonNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuIDTo)
            Me.columnInputKariKashiKbn = New Global.System.Data.DataColumn("InputKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputKariKashiKbn)
            Me.columnInputMatchKbn = New Global.System.Data.DataColumn("InputMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMatchKbn)
            Me.columnInputKbn = New Global.System.Data.DataColumn("InputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputKbn)
            Me.columnZeiritsuKariKashiKbn = New Global.System.Data.DataColumn("ZeiritsuKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKariKashiKbn)
            Me.columnZeiritsuMatchKbn = New Global.System.Data.DataColumn("ZeiritsuMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuMatchKbn)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnKazeiKariKashiKbn = New Global.System.Data.DataColumn("KazeiKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKariKashiKbn)
            Me.columnKazeiMatchKbn = New Global.System.Data.DataColumn("KazeiMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiMatchKbn)
            Me.columnKazeiKbnFrom = New Global.System.Data.DataColumn("KazeiKbnFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbnFrom)
            Me.columnKazeiKbnTo = New Global.System.Data.DataColumn("KazeiKbnTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbnTo)
            Me.columnSeikyuKariKashiKbn = New Global.System.Data.DataColumn("SeikyuKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuKariKashiKbn)
            Me.columnSeikyuMatchKbn = New Global.System.Data.DataColumn("SeikyuMatchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuMatchKbn)
            Me.columnSeikyuKbn = New Global.System.Data.DataColumn("SeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuKbn)
            Me.columnZeikomiSanmanKbn = New Global.System.Data.DataColumn("ZeikomiSanmanKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiSanmanKbn)
            Me.columnKakuninMarkNaibuID = New Global.System.Data.DataColumn("KakuninMarkNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkNaibuID)
            Me.columnFusenColorKbn = New Global.System.Data.DataColumn("FusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbn)
            Me.columnFusenText = New Global.System.Data.DataColumn("FusenText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenText)
            Me.columnNaibuTorihikiKbn = New Global.System.Data.DataColumn("NaibuTorihikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuTorihikiKbn)
            Me.columnDeleteKbn = New Global.System.Data.DataColumn("DeleteKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbn)
            Me.columnSortNumber = New Global.System.Data.DataColumn("SortNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNumber)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnSerialNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnSerialNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiShiwakeErrCheckRow() As M_ZaiShiwakeErrCheckRow
            Return CType(Me.NewRow,M_ZaiShiwakeErrCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiShiwakeErrCheckRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiShiwakeErrCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiShiwakeErrCheckRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeErrCheckRowChanged(Me, New M_ZaiShiwakeErrCheckRowChangeEvent(CType(e.Row,M_ZaiShiwakeErrCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiShiwakeErrCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeErrCheckRowChanging(Me, New M_ZaiShiwakeErrCheckRowChangeEvent(CType(e.Row,M_ZaiShiwakeErrCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiShiwakeErrCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeErrCheckRowDeleted(Me, New M_ZaiShiwakeErrCheckRowChangeEvent(CType(e.Row,M_ZaiShiwakeErrCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiShiwakeErrCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeErrCheckRowDeleting(Me, New M_ZaiShiwakeErrCheckRowChangeEvent(CType(e.Row,M_ZaiShiwakeErrCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiShiwakeErrCheckRow(ByVal row As M_ZaiShiwakeErrCheckRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiShiwakeErrCheckData = New ZaiShiwakeErrCheckData()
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
            attribute2.FixedValue = "M_ZaiShiwakeErrCheckDataTable"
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
    Public Class M_ZaiShiwakeErrCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiShiwakeErrCheck As M_ZaiShiwakeErrCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiShiwakeErrCheck = CType(Me.Table,M_ZaiShiwakeErrCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.SerialNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJikkoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.JikkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.JikkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JikkoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.JikkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'JikkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.JikkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchPatternName() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.SearchPatternNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SearchPatternNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchPatternName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.SearchPatternNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'SearchPatternName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SearchPatternNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuIDFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KariKamokuNaibuIDFrom' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuIDFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KariHojoNaibuIDFrom' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuIDTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KariKamokuNaibuIDTo' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuIDTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KariHojoNaibuIDTo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariRonriKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KariRonriKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariRonriKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.KariRonriKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KariRonriKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KariRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuIDFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KashiKamokuNaibuIDFrom' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuIDFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KashiHojoNaibuIDFrom' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuIDTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KashiKamokuNaibuIDTo' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuIDTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KashiHojoNaibuIDTo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanShiwakeKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.KessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KessanShiwakeKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumberFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumberFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'DenpyoNumberFrom' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumberTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumberTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'DenpyoNumberTo' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KingakuFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KingakuFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuFrom() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiShiwakeErrCheck.KingakuFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KingakuFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KingakuFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KingakuToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KingakuToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuTo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_ZaiShiwakeErrCheck.KingakuToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KingakuTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KingakuToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo1() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'Tekiyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo2() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'Tekiyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo3() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'Tekiyo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoRonriKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.TekiyoRonriKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.TekiyoRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoRonriKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.TekiyoRonriKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'TekiyoRonriKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.TekiyoRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.BumonKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.BumonKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonKariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.BumonKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'BumonKariKashiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.BumonKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuIDFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'BumonNaibuIDFrom' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuIDTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'BumonNaibuIDTo' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.InputKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.InputKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputKariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.InputKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'InputKariKashiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.InputKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.InputMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.InputMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputMatchKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.InputMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'InputMatchKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.InputMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.InputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.InputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.InputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'InputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.InputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'ZeiritsuKariKashiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuMatchKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'ZeiritsuMatchKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'ZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KazeiKariKashiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KazeiMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiMatchKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.KazeiMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KazeiMatchKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnFrom() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnFrom() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KazeiKbnFrom' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnTo() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnTo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KazeiKbnTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuKariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'SeikyuKariKashiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuMatchKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'SeikyuMatchKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'SeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiSanmanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.ZeikomiSanmanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeikomiSanmanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiSanmanKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.ZeikomiSanmanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'ZeikomiSanmanKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.ZeikomiSanmanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeErrCheck.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'KakuninMarkNaibuID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'FusenColorKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'FusenText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuTorihikiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'NaibuTorihikiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.DeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.DeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSortNumber() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.SortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SortNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.SortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'SortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiShiwakeErrCheck.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'LastUpdateTime' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeErrCheck.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeErrCheck.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeErrCheck' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeErrCheck.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJikkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.JikkoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJikkoKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.JikkoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSearchPatternNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.SearchPatternNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSearchPatternNameNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.SearchPatternNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KariKamokuNaibuIDToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KariHojoNaibuIDToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariRonriKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KariRonriKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariRonriKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KariRonriKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNaibuIDFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNaibuIDFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNaibuIDFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNaibuIDFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNaibuIDToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNaibuIDToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KashiKamokuNaibuIDToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNaibuIDToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNaibuIDToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KashiHojoNaibuIDToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.DenpyoNumberToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KingakuFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KingakuFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KingakuToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KingakuToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyo1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.Tekiyo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyo1Null()
            Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyo2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.Tekiyo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyo2Null()
            Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyo3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.Tekiyo3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyo3Null()
            Me(Me.tableM_ZaiShiwakeErrCheck.Tekiyo3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoRonriKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.TekiyoRonriKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoRonriKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.TekiyoRonriKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.BumonKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonKariKashiKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.BumonKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNaibuIDFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNaibuIDFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNaibuIDToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNaibuIDToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.BumonNaibuIDToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.InputKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputKariKashiKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.InputKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.InputMatchKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputMatchKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.InputMatchKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.InputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.InputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuKariKashiKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuMatchKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuMatchKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuMatchKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.ZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KazeiKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKariKashiKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KazeiMatchKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiMatchKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KazeiMatchKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnFromNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnToNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KazeiKbnToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeikyuKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.SeikyuKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeikyuKariKashiKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeikyuMatchKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.SeikyuMatchKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeikyuMatchKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuMatchKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.SeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeikyuKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.SeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiSanmanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.ZeikomiSanmanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiSanmanKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.ZeikomiSanmanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuninMarkNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.KakuninMarkNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuninMarkNaibuIDNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.KakuninMarkNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenColorKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.FusenColorKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenColorKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.FusenColorKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenTextNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.FusenTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenTextNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.FusenTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.NaibuTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuTorihikiKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.NaibuTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.DeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.SortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNumberNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.SortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeErrCheck.TokureiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameNull()
            Me(Me.tableM_ZaiShiwakeErrCheck.TokureiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiShiwakeErrCheckRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiShiwakeErrCheckRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiShiwakeErrCheckRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiShiwakeErrCheckRow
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
