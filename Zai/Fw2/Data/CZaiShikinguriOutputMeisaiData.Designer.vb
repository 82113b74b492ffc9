'------------------------------------------------------------------------------
' Typed DataSet CZaiShikinguriOutputMeisaiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShikinguriOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiShikinguriOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiShikinguriOutputMeisaiData"
    
    Private tableC_ZaiShikinguriOutputMeisai As C_ZaiShikinguriOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiShikinguriOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShikinguriOutputMeisaiDataTable(ds.Tables("C_ZaiShikinguriOutputMeisai")))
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
    Public ReadOnly Property C_ZaiShikinguriOutputMeisai() As C_ZaiShikinguriOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiShikinguriOutputMeisai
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
        Dim cln As CZaiShikinguriOutputMeisaiData = CType(MyBase.Clone,CZaiShikinguriOutputMeisaiData)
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
            If (Not (ds.Tables("C_ZaiShikinguriOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShikinguriOutputMeisaiDataTable(ds.Tables("C_ZaiShikinguriOutputMeisai")))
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
        Me.tableC_ZaiShikinguriOutputMeisai = CType(MyBase.Tables("C_ZaiShikinguriOutputMeisai"),C_ZaiShikinguriOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiShikinguriOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiShikinguriOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiShikinguriOutputMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiShikinguriOutputMeisai = New C_ZaiShikinguriOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShikinguriOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiShikinguriOutputMeisai() As Boolean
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
        Dim ds As CZaiShikinguriOutputMeisaiData = New CZaiShikinguriOutputMeisaiData()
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
    Public Delegate Sub C_ZaiShikinguriOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShikinguriOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiShikinguriOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShikinguriOutputMeisaiRow)
        
        Private columnShikinGuriCode As Global.System.Data.DataColumn
        
        Private columnShikinGuriName As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki1 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki2 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki3 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki4 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki5 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki6 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki7 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki8 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki9 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki10 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki11 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki12 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiShikinguriOutputMeisai"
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
        Public ReadOnly Property ShikinGuriCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShikinguriOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiShikinguriOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShikinguriOutputMeisaiRowChanging As C_ZaiShikinguriOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShikinguriOutputMeisaiRowChanged As C_ZaiShikinguriOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShikinguriOutputMeisaiRowDeleting As C_ZaiShikinguriOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShikinguriOutputMeisaiRowDeleted As C_ZaiShikinguriOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShikinguriOutputMeisaiRow(ByVal row As C_ZaiShikinguriOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShikinguriOutputMeisaiRow(ByVal ShikinGuriCode As String, ByVal ShikinGuriName As String, ByVal ShikinGuriJisseki1 As Decimal, ByVal ShikinGuriJisseki2 As Decimal, ByVal ShikinGuriJisseki3 As Decimal, ByVal ShikinGuriJisseki4 As Decimal, ByVal ShikinGuriJisseki5 As Decimal, ByVal ShikinGuriJisseki6 As Decimal, ByVal ShikinGuriJisseki7 As Decimal, ByVal ShikinGuriJisseki8 As Decimal, ByVal ShikinGuriJisseki9 As Decimal, ByVal ShikinGuriJisseki10 As Decimal, ByVal ShikinGuriJisseki11 As Decimal, ByVal ShikinGuriJisseki12 As Decimal, ByVal ShikinGuriJisseki13 As Decimal) As C_ZaiShikinguriOutputMeisaiRow
            Dim rowC_ZaiShikinguriOutputMeisaiRow As C_ZaiShikinguriOutputMeisaiRow = CType(Me.NewRow,C_ZaiShikinguriOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {ShikinGuriCode, ShikinGuriName, ShikinGuriJisseki1, ShikinGuriJisseki2, ShikinGuriJisseki3, ShikinGuriJisseki4, ShikinGuriJisseki5, ShikinGuriJisseki6, ShikinGuriJisseki7, ShikinGuriJisseki8, ShikinGuriJisseki9, ShikinGuriJisseki10, ShikinGuriJisseki11, ShikinGuriJisseki12, ShikinGuriJisseki13}
            rowC_ZaiShikinguriOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShikinguriOutputMeisaiRow)
            Return rowC_ZaiShikinguriOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShikinguriOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiShikinguriOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShikinguriOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnShikinGuriCode = MyBase.Columns("ShikinGuriCode")
            Me.columnShikinGuriName = MyBase.Columns("ShikinGuriName")
            Me.columnShikinGuriJisseki1 = MyBase.Columns("ShikinGuriJisseki1")
            Me.columnShikinGuriJisseki2 = MyBase.Columns("ShikinGuriJisseki2")
            Me.columnShikinGuriJisseki3 = MyBase.Columns("ShikinGuriJisseki3")
            Me.columnShikinGuriJisseki4 = MyBase.Columns("ShikinGuriJisseki4")
            Me.columnShikinGuriJisseki5 = MyBase.Columns("ShikinGuriJisseki5")
            Me.columnShikinGuriJisseki6 = MyBase.Columns("ShikinGuriJisseki6")
            Me.columnShikinGuriJisseki7 = MyBase.Columns("ShikinGuriJisseki7")
            Me.columnShikinGuriJisseki8 = MyBase.Columns("ShikinGuriJisseki8")
            Me.columnShikinGuriJisseki9 = MyBase.Columns("ShikinGuriJisseki9")
            Me.columnShikinGuriJisseki10 = MyBase.Columns("ShikinGuriJisseki10")
            Me.columnShikinGuriJisseki11 = MyBase.Columns("ShikinGuriJisseki11")
            Me.columnShikinGuriJisseki12 = MyBase.Columns("ShikinGuriJisseki12")
            Me.columnShikinGuriJisseki13 = MyBase.Columns("ShikinGuriJisseki13")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnShikinGuriCode = New Global.System.Data.DataColumn("ShikinGuriCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriCode)
            Me.columnShikinGuriName = New Global.System.Data.DataColumn("ShikinGuriName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriName)
            Me.columnShikinGuriJisseki1 = New Global.System.Data.DataColumn("ShikinGuriJisseki1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki1)
            Me.columnShikinGuriJisseki2 = New Global.System.Data.DataColumn("ShikinGuriJisseki2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki2)
            Me.columnShikinGuriJisseki3 = New Global.System.Data.DataColumn("ShikinGuriJisseki3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki3)
            Me.columnShikinGuriJisseki4 = New Global.System.Data.DataColumn("ShikinGuriJisseki4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki4)
            Me.columnShikinGuriJisseki5 = New Global.System.Data.DataColumn("ShikinGuriJisseki5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki5)
            Me.columnShikinGuriJisseki6 = New Global.System.Data.DataColumn("ShikinGuriJisseki6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki6)
            Me.columnShikinGuriJisseki7 = New Global.System.Data.DataColumn("ShikinGuriJisseki7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki7)
            Me.columnShikinGuriJisseki8 = New Global.System.Data.DataColumn("ShikinGuriJisseki8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki8)
            Me.columnShikinGuriJisseki9 = New Global.System.Data.DataColumn("ShikinGuriJisseki9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki9)
            Me.columnShikinGuriJisseki10 = New Global.System.Data.DataColumn("ShikinGuriJisseki10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki10)
            Me.columnShikinGuriJisseki11 = New Global.System.Data.DataColumn("ShikinGuriJisseki11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki11)
            Me.columnShikinGuriJisseki12 = New Global.System.Data.DataColumn("ShikinGuriJisseki12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki12)
            Me.columnShikinGuriJisseki13 = New Global.System.Data.DataColumn("ShikinGuriJisseki13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki13)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShikinguriOutputMeisaiRow() As C_ZaiShikinguriOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiShikinguriOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShikinguriOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShikinguriOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShikinguriOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShikinguriOutputMeisaiRowChanged(Me, New C_ZaiShikinguriOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiShikinguriOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShikinguriOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShikinguriOutputMeisaiRowChanging(Me, New C_ZaiShikinguriOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiShikinguriOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShikinguriOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShikinguriOutputMeisaiRowDeleted(Me, New C_ZaiShikinguriOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiShikinguriOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShikinguriOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShikinguriOutputMeisaiRowDeleting(Me, New C_ZaiShikinguriOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiShikinguriOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShikinguriOutputMeisaiRow(ByVal row As C_ZaiShikinguriOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShikinguriOutputMeisaiData = New CZaiShikinguriOutputMeisaiData()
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
            attribute2.FixedValue = "C_ZaiShikinguriOutputMeisaiDataTable"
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
    Partial Public Class C_ZaiShikinguriOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShikinguriOutputMeisai As C_ZaiShikinguriOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShikinguriOutputMeisai = CType(Me.Table,C_ZaiShikinguriOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriCode() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriName() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki1() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki2() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki3() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki4() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki5() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki6() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki7() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki7() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki8() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki8() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki9() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki9() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki10() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki11() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki12() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki13() As Object
            Get
                Return Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShikinguriOutputMeisai' にある列 'ShikinGuriJisseki13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriCodeNull()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriNameNull()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki1Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki2Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki3Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki4Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki5Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki6Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki7Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki8Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki9Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki10Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki11Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki12Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki13Null()
            Me(Me.tableC_ZaiShikinguriOutputMeisai.ShikinGuriJisseki13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiShikinguriOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiShikinguriOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiShikinguriOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiShikinguriOutputMeisaiRow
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
