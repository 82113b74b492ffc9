Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKinyukikanJisshitsukinri2MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiKinyukikanJisshitsukinri2MeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiKinyukikanJisshitsukinri2MeisaiData"
    
    Private tableC_ZaiKinyukikanJisshitsukinri2Meisai As C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiKinyukikanJisshitsukinri2Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable(ds.Tables("C_ZaiKinyukikanJisshitsukinri2Meisai")))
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
    Public ReadOnly Property C_ZaiKinyukikanJisshitsukinri2Meisai() As C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable
        Get
            Return Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai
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
        Dim cln As CZaiKinyukikanJisshitsukinri2MeisaiData = CType(MyBase.Clone,CZaiKinyukikanJisshitsukinri2MeisaiData)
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
            If (Not (ds.Tables("C_ZaiKinyukikanJisshitsukinri2Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable(ds.Tables("C_ZaiKinyukikanJisshitsukinri2Meisai")))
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
        Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai = CType(MyBase.Tables("C_ZaiKinyukikanJisshitsukinri2Meisai"),C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai) Is Nothing) Then
                Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = CZaiKinyukikanJisshitsukinri2MeisaiData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai = New C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKinyukikanJisshitsukinri2Meisai() As Boolean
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
        Dim ds As CZaiKinyukikanJisshitsukinri2MeisaiData = New CZaiKinyukikanJisshitsukinri2MeisaiData()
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
    Public Delegate Sub C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnFromNengetsuEra As Global.System.Data.DataColumn
        
        Private columnFromNengetsuYY As Global.System.Data.DataColumn
        
        Private columnFromNengetsuMM As Global.System.Data.DataColumn
        
        Private columnToNengetsuEra As Global.System.Data.DataColumn
        
        Private columnToNengetsuYY As Global.System.Data.DataColumn
        
        Private columnToNengetsuMM As Global.System.Data.DataColumn
        
        Private columnKariirekin As Global.System.Data.DataColumn
        
        Private columnHeikinShiharaiRisoku As Global.System.Data.DataColumn
        
        Private columnYokin As Global.System.Data.DataColumn
        
        Private columnHeikinUketoriRisoku As Global.System.Data.DataColumn
        
        Private columnJitsuKariiregaku As Global.System.Data.DataColumn
        
        Private columnJitsuShiharaiRisoku As Global.System.Data.DataColumn
        
        Private columnShiharaiRisokuRitsu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKinyukikanJisshitsukinri2Meisai"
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
        Public ReadOnly Property FromNengetsuEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromNengetsuEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromNengetsuYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromNengetsuYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromNengetsuMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromNengetsuMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToNengetsuEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToNengetsuEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToNengetsuYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToNengetsuYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToNengetsuMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToNengetsuMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariirekinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariirekin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeikinShiharaiRisokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinShiharaiRisoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeikinUketoriRisokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinUketoriRisoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JitsuKariiregakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJitsuKariiregaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JitsuShiharaiRisokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJitsuShiharaiRisoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiRisokuRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiRisokuRitsu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKinyukikanJisshitsukinri2MeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKinyukikanJisshitsukinri2MeisaiRowChanging As C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKinyukikanJisshitsukinri2MeisaiRowChanged As C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKinyukikanJisshitsukinri2MeisaiRowDeleting As C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKinyukikanJisshitsukinri2MeisaiRowDeleted As C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKinyukikanJisshitsukinri2MeisaiRow(ByVal row As C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKinyukikanJisshitsukinri2MeisaiRow(ByVal GyoKbn As Integer, ByVal FromNengetsuEra As String, ByVal FromNengetsuYY As Integer, ByVal FromNengetsuMM As Integer, ByVal ToNengetsuEra As String, ByVal ToNengetsuYY As Integer, ByVal ToNengetsuMM As Integer, ByVal Kariirekin As Decimal, ByVal HeikinShiharaiRisoku As Decimal, ByVal Yokin As Decimal, ByVal HeikinUketoriRisoku As Decimal, ByVal JitsuKariiregaku As Decimal, ByVal JitsuShiharaiRisoku As Decimal, ByVal ShiharaiRisokuRitsu As Decimal) As C_ZaiKinyukikanJisshitsukinri2MeisaiRow
            Dim rowC_ZaiKinyukikanJisshitsukinri2MeisaiRow As C_ZaiKinyukikanJisshitsukinri2MeisaiRow = CType(Me.NewRow,C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {GyoKbn, FromNengetsuEra, FromNengetsuYY, FromNengetsuMM, ToNengetsuEra, ToNengetsuYY, ToNengetsuMM, Kariirekin, HeikinShiharaiRisoku, Yokin, HeikinUketoriRisoku, JitsuKariiregaku, JitsuShiharaiRisoku, ShiharaiRisokuRitsu}
            rowC_ZaiKinyukikanJisshitsukinri2MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKinyukikanJisshitsukinri2MeisaiRow)
            Return rowC_ZaiKinyukikanJisshitsukinri2MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable = CType(MyBase.Clone,C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnFromNengetsuEra = MyBase.Columns("FromNengetsuEra")
            Me.columnFromNengetsuYY = MyBase.Columns("FromNengetsuYY")
            Me.columnFromNengetsuMM = MyBase.Columns("FromNengetsuMM")
            Me.columnToNengetsuEra = MyBase.Columns("ToNengetsuEra")
            Me.columnToNengetsuYY = MyBase.Columns("ToNengetsuYY")
            Me.columnToNengetsuMM = MyBase.Columns("ToNengetsuMM")
            Me.columnKariirekin = MyBase.Columns("Kariirekin")
            Me.columnHeikinShiharaiRisoku = MyBase.Columns("HeikinShiharaiRisoku")
            Me.columnYokin = MyBase.Columns("Yokin")
            Me.columnHeikinUketoriRisoku = MyBase.Columns("HeikinUketoriRisoku")
            Me.columnJitsuKariiregaku = MyBase.Columns("JitsuKariiregaku")
            Me.columnJitsuShiharaiRisoku = MyBase.Columns("JitsuShiharaiRisoku")
            Me.columnShiharaiRisokuRitsu = MyBase.Columns("ShiharaiRisokuRitsu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnFromNengetsuEra = New Global.System.Data.DataColumn("FromNengetsuEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromNengetsuEra)
            Me.columnFromNengetsuYY = New Global.System.Data.DataColumn("FromNengetsuYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromNengetsuYY)
            Me.columnFromNengetsuMM = New Global.System.Data.DataColumn("FromNengetsuMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromNengetsuMM)
            Me.columnToNengetsuEra = New Global.System.Data.DataColumn("ToNengetsuEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToNengetsuEra)
            Me.columnToNengetsuYY = New Global.System.Data.DataColumn("ToNengetsuYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToNengetsuYY)
            Me.columnToNengetsuMM = New Global.System.Data.DataColumn("ToNengetsuMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToNengetsuMM)
            Me.columnKariirekin = New Global.System.Data.DataColumn("Kariirekin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariirekin)
            Me.columnHeikinShiharaiRisoku = New Global.System.Data.DataColumn("HeikinShiharaiRisoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinShiharaiRisoku)
            Me.columnYokin = New Global.System.Data.DataColumn("Yokin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokin)
            Me.columnHeikinUketoriRisoku = New Global.System.Data.DataColumn("HeikinUketoriRisoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinUketoriRisoku)
            Me.columnJitsuKariiregaku = New Global.System.Data.DataColumn("JitsuKariiregaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJitsuKariiregaku)
            Me.columnJitsuShiharaiRisoku = New Global.System.Data.DataColumn("JitsuShiharaiRisoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJitsuShiharaiRisoku)
            Me.columnShiharaiRisokuRitsu = New Global.System.Data.DataColumn("ShiharaiRisokuRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiRisokuRitsu)
            Me.CaseSensitive = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKinyukikanJisshitsukinri2MeisaiRow() As C_ZaiKinyukikanJisshitsukinri2MeisaiRow
            Return CType(Me.NewRow,C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKinyukikanJisshitsukinri2MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiKinyukikanJisshitsukinri2MeisaiRowChanged(Me, New C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEvent(CType(e.Row,C_ZaiKinyukikanJisshitsukinri2MeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiKinyukikanJisshitsukinri2MeisaiRowChanging(Me, New C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEvent(CType(e.Row,C_ZaiKinyukikanJisshitsukinri2MeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiKinyukikanJisshitsukinri2MeisaiRowDeleted(Me, New C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEvent(CType(e.Row,C_ZaiKinyukikanJisshitsukinri2MeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiKinyukikanJisshitsukinri2MeisaiRowDeleting(Me, New C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEvent(CType(e.Row,C_ZaiKinyukikanJisshitsukinri2MeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKinyukikanJisshitsukinri2MeisaiRow(ByVal row As C_ZaiKinyukikanJisshitsukinri2MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKinyukikanJisshitsukinri2MeisaiData = New CZaiKinyukikanJisshitsukinri2MeisaiData()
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
            attribute2.FixedValue = "C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable"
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
    Public Class C_ZaiKinyukikanJisshitsukinri2MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKinyukikanJisshitsukinri2Meisai As C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai = CType(Me.Table,C_ZaiKinyukikanJisshitsukinri2MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromNengetsuEra() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromNengetsuEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'FromNengetsuEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromNengetsuYY() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromNengetsuYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'FromNengetsuYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromNengetsuMM() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromNengetsuMM() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'FromNengetsuMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToNengetsuEra() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToNengetsuEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'ToNengetsuEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToNengetsuYY() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToNengetsuYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'ToNengetsuYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToNengetsuMM() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToNengetsuMM() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'ToNengetsuMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariirekin() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.KariirekinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.KariirekinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kariirekin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.KariirekinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'Kariirekin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.KariirekinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHeikinShiharaiRisoku() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinShiharaiRisokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HeikinShiharaiRisoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinShiharaiRisokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'HeikinShiharaiRisoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokin() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.YokinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.YokinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yokin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.YokinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'Yokin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.YokinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHeikinUketoriRisoku() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinUketoriRisokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinUketoriRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HeikinUketoriRisoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinUketoriRisokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'HeikinUketoriRisoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinUketoriRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJitsuKariiregaku() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuKariiregakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuKariiregakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JitsuKariiregaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuKariiregakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'JitsuKariiregaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuKariiregakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJitsuShiharaiRisoku() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuShiharaiRisokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JitsuShiharaiRisoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuShiharaiRisokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'JitsuShiharaiRisoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiRisokuRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ShiharaiRisokuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ShiharaiRisokuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiRisokuRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ShiharaiRisokuRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKinyukikanJisshitsukinri2Meisai' にある列 'ShiharaiRisokuRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ShiharaiRisokuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromNengetsuEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromNengetsuEraNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromNengetsuYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromNengetsuYYNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromNengetsuMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromNengetsuMMNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.FromNengetsuMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToNengetsuEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToNengetsuEraNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToNengetsuYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToNengetsuYYNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToNengetsuMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToNengetsuMMNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ToNengetsuMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariirekinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.KariirekinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariirekinNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.KariirekinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeikinShiharaiRisokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinShiharaiRisokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeikinShiharaiRisokuNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinShiharaiRisokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.YokinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokinNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.YokinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeikinUketoriRisokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinUketoriRisokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeikinUketoriRisokuNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.HeikinUketoriRisokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJitsuKariiregakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuKariiregakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJitsuKariiregakuNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuKariiregakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJitsuShiharaiRisokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuShiharaiRisokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJitsuShiharaiRisokuNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.JitsuShiharaiRisokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiRisokuRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ShiharaiRisokuRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiRisokuRitsuNull()
            Me(Me.tableC_ZaiKinyukikanJisshitsukinri2Meisai.ShiharaiRisokuRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKinyukikanJisshitsukinri2MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiKinyukikanJisshitsukinri2MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKinyukikanJisshitsukinri2MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKinyukikanJisshitsukinri2MeisaiRow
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
