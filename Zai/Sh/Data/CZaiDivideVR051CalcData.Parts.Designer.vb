'------------------------------------------------------------------------------
' Typed DataSet CZaiDivideVR051CalcData, written from the tables and columns its callers use: the members that its pieces CZaiDivideVR051CalcData.2.Designer.vb, CZaiDivideVR051CalcData.3.designer.vb, CZaiDivideVR051CalcData.4.Designer.vb, CZaiDivideVR051CalcData.Designer.vb leave out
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiDivideVR051CalcData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiDivideVR051CalcData
    
    Private tableC_ZaiDivideVR051Calc As C_ZaiDivideVR051CalcDataTable
    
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
            If (Not (ds.Tables("C_ZaiDivideVR051Calc")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiDivideVR051CalcDataTable(ds.Tables("C_ZaiDivideVR051Calc")))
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
    Public ReadOnly Property C_ZaiDivideVR051Calc() As C_ZaiDivideVR051CalcDataTable
        Get
            Return Me.tableC_ZaiDivideVR051Calc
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
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableC_ZaiDivideVR051Calc = CType(MyBase.Tables("C_ZaiDivideVR051Calc"),C_ZaiDivideVR051CalcDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiDivideVR051Calc) Is Nothing) Then
                Me.tableC_ZaiDivideVR051Calc.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiDivideVR051CalcData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiDivideVR051Calc = New C_ZaiDivideVR051CalcDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiDivideVR051Calc)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiDivideVR051CalcRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiDivideVR051CalcRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiDivideVR051CalcDataTable
        
        Private columnFhyo4_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo4_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo4_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo4_2Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo4_2Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo4_2Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1E As Global.System.Data.DataColumn
        
        Private columnShinkokushoKani_KaniKingaku15 As Global.System.Data.DataColumn
        
        Private columnKazeiuriagewariai_Kazeiuriagedaka_Kbn1 As Global.System.Data.DataColumn
        
        Private columnKazeiuriagewariai_Kazeiuriagedaka_Kbn2 As Global.System.Data.DataColumn
        
        Private columnKazeiuriagewariai_Kazeiuriagedaka_Kbn3 As Global.System.Data.DataColumn
        
        Private columnKazeiuriagewariai_Kazeiuriagedaka_Kbn4 As Global.System.Data.DataColumn
        
        Private columnKazeiuriagewariai_Kazeiuriagedaka_Kbn5 As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20E As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2A_Add As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2B_Add As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2C_95Over As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2C_95Over_Add As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2C_95Under As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2C_95Under_Add As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2D_Add As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2E_95Over As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2E_95Over_Add As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2E_95Under As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2E_95Under_Add As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiDivideVR051Calc"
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
        Public ReadOnly Property Fhyo4_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_2Kingaku1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_2Kingaku1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_2Kingaku1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_2Kingaku1_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_2Kingaku1_1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_2Kingaku1_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_2Kingaku1_1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_2Kingaku1_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_2Kingaku1_1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_1Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_1Kingaku1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_1Kingaku1_1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_1Kingaku1_1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShinkokushoKani_KaniKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoKani_KaniKingaku15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiuriagewariai_Kazeiuriagedaka_Kbn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiuriagewariai_Kazeiuriagedaka_Kbn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiuriagewariai_Kazeiuriagedaka_Kbn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiuriagewariai_Kazeiuriagedaka_Kbn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiuriagewariai_Kazeiuriagedaka_Kbn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_2Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku16D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku16EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku16E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku19D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku19EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku19E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku20D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo2_1Kingaku20EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku20E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku1_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku1_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku1_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2A_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2A_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2B_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2B_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2C_95OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2C_95Over
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2C_95Over_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2C_95Over_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2C_95UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2C_95Under
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_2Kingaku2C_95Under_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2C_95Under_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku1_1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku1_1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku1_1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku1_1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku2D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku2D_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku2D_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku2E_95OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku2E_95Over
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku2E_95Over_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku2E_95Over_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku2E_95UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku2E_95Under
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_1Kingaku2E_95Under_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_1Kingaku2E_95Under_Add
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiDivideVR051CalcRow
            Get
                Return CType(Me.Rows(index),C_ZaiDivideVR051CalcRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideVR051CalcRowChanging As C_ZaiDivideVR051CalcRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideVR051CalcRowChanged As C_ZaiDivideVR051CalcRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideVR051CalcRowDeleting As C_ZaiDivideVR051CalcRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiDivideVR051CalcRowDeleted As C_ZaiDivideVR051CalcRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiDivideVR051CalcRow(ByVal row As C_ZaiDivideVR051CalcRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiDivideVR051CalcRow(ByVal Fhyo4_2Kingaku1A As Decimal, ByVal Fhyo4_2Kingaku1B As Decimal, ByVal Fhyo4_2Kingaku1C As Decimal, ByVal Fhyo4_2Kingaku1_1A As Decimal, ByVal Fhyo4_2Kingaku1_1B As Decimal, ByVal Fhyo4_2Kingaku1_1C As Decimal, ByVal Fhyo4_1Kingaku1D As Decimal, ByVal Fhyo4_1Kingaku1E As Decimal, ByVal Fhyo4_1Kingaku1_1D As Decimal, ByVal Fhyo4_1Kingaku1_1E As Decimal, ByVal ShinkokushoKani_KaniKingaku15 As Decimal, ByVal Kazeiuriagewariai_Kazeiuriagedaka_Kbn1 As Decimal, ByVal Kazeiuriagewariai_Kazeiuriagedaka_Kbn2 As Decimal, ByVal Kazeiuriagewariai_Kazeiuriagedaka_Kbn3 As Decimal, ByVal Kazeiuriagewariai_Kazeiuriagedaka_Kbn4 As Decimal, ByVal Kazeiuriagewariai_Kazeiuriagedaka_Kbn5 As Decimal, ByVal Fhyo2_2Kingaku10A As Decimal, ByVal Fhyo2_2Kingaku10B As Decimal, ByVal Fhyo2_2Kingaku10C As Decimal, ByVal Fhyo2_2Kingaku12A As Decimal, ByVal Fhyo2_2Kingaku12B As Decimal, ByVal Fhyo2_2Kingaku12C As Decimal, ByVal Fhyo2_2Kingaku16A As Decimal, ByVal Fhyo2_2Kingaku16B As Decimal, ByVal Fhyo2_2Kingaku16C As Decimal, ByVal Fhyo2_2Kingaku19A As Decimal, ByVal Fhyo2_2Kingaku19B As Decimal, ByVal Fhyo2_2Kingaku19C As Decimal, ByVal Fhyo2_2Kingaku20A As Decimal, ByVal Fhyo2_2Kingaku20B As Decimal, ByVal Fhyo2_2Kingaku20C As Decimal, ByVal Fhyo2_1Kingaku10D As Decimal, ByVal Fhyo2_1Kingaku10E As Decimal, ByVal Fhyo2_1Kingaku12D As Decimal, ByVal Fhyo2_1Kingaku12E As Decimal, ByVal Fhyo2_1Kingaku16D As Decimal, ByVal Fhyo2_1Kingaku16E As Decimal, ByVal Fhyo2_1Kingaku19D As Decimal, ByVal Fhyo2_1Kingaku19E As Decimal, ByVal Fhyo2_1Kingaku20D As Decimal, ByVal Fhyo2_1Kingaku20E As Decimal, ByVal Fhyo1_2Kingaku1A As Decimal, ByVal Fhyo1_2Kingaku1B As Decimal, ByVal Fhyo1_2Kingaku1C As Decimal, ByVal Fhyo1_2Kingaku1_1A As Decimal, ByVal Fhyo1_2Kingaku1_1B As Decimal, ByVal Fhyo1_2Kingaku1_1C As Decimal, ByVal Fhyo1_2Kingaku2A As Decimal, ByVal Fhyo1_2Kingaku2A_Add As Decimal, ByVal Fhyo1_2Kingaku2B As Decimal, ByVal Fhyo1_2Kingaku2B_Add As Decimal, ByVal Fhyo1_2Kingaku2C_95Over As Decimal, ByVal Fhyo1_2Kingaku2C_95Over_Add As Decimal, ByVal Fhyo1_2Kingaku2C_95Under As Decimal, ByVal Fhyo1_2Kingaku2C_95Under_Add As Decimal, ByVal Fhyo1_1Kingaku1D As Decimal, ByVal Fhyo1_1Kingaku1E As Decimal, ByVal Fhyo1_1Kingaku1_1D As Decimal, ByVal Fhyo1_1Kingaku1_1E As Decimal, ByVal Fhyo1_1Kingaku2D As Decimal, ByVal Fhyo1_1Kingaku2D_Add As Decimal, ByVal Fhyo1_1Kingaku2E_95Over As Decimal, ByVal Fhyo1_1Kingaku2E_95Over_Add As Decimal, ByVal Fhyo1_1Kingaku2E_95Under As Decimal, ByVal Fhyo1_1Kingaku2E_95Under_Add As Decimal) As C_ZaiDivideVR051CalcRow
            Dim rowC_ZaiDivideVR051CalcRow As C_ZaiDivideVR051CalcRow = CType(Me.NewRow,C_ZaiDivideVR051CalcRow)
            Dim columnValuesArray() As Object = New Object() {Fhyo4_2Kingaku1A, Fhyo4_2Kingaku1B, Fhyo4_2Kingaku1C, Fhyo4_2Kingaku1_1A, Fhyo4_2Kingaku1_1B, Fhyo4_2Kingaku1_1C, Fhyo4_1Kingaku1D, Fhyo4_1Kingaku1E, Fhyo4_1Kingaku1_1D, Fhyo4_1Kingaku1_1E, ShinkokushoKani_KaniKingaku15, Kazeiuriagewariai_Kazeiuriagedaka_Kbn1, Kazeiuriagewariai_Kazeiuriagedaka_Kbn2, Kazeiuriagewariai_Kazeiuriagedaka_Kbn3, Kazeiuriagewariai_Kazeiuriagedaka_Kbn4, Kazeiuriagewariai_Kazeiuriagedaka_Kbn5, Fhyo2_2Kingaku10A, Fhyo2_2Kingaku10B, Fhyo2_2Kingaku10C, Fhyo2_2Kingaku12A, Fhyo2_2Kingaku12B, Fhyo2_2Kingaku12C, Fhyo2_2Kingaku16A, Fhyo2_2Kingaku16B, Fhyo2_2Kingaku16C, Fhyo2_2Kingaku19A, Fhyo2_2Kingaku19B, Fhyo2_2Kingaku19C, Fhyo2_2Kingaku20A, Fhyo2_2Kingaku20B, Fhyo2_2Kingaku20C, Fhyo2_1Kingaku10D, Fhyo2_1Kingaku10E, Fhyo2_1Kingaku12D, Fhyo2_1Kingaku12E, Fhyo2_1Kingaku16D, Fhyo2_1Kingaku16E, Fhyo2_1Kingaku19D, Fhyo2_1Kingaku19E, Fhyo2_1Kingaku20D, Fhyo2_1Kingaku20E, Fhyo1_2Kingaku1A, Fhyo1_2Kingaku1B, Fhyo1_2Kingaku1C, Fhyo1_2Kingaku1_1A, Fhyo1_2Kingaku1_1B, Fhyo1_2Kingaku1_1C, Fhyo1_2Kingaku2A, Fhyo1_2Kingaku2A_Add, Fhyo1_2Kingaku2B, Fhyo1_2Kingaku2B_Add, Fhyo1_2Kingaku2C_95Over, Fhyo1_2Kingaku2C_95Over_Add, Fhyo1_2Kingaku2C_95Under, Fhyo1_2Kingaku2C_95Under_Add, Fhyo1_1Kingaku1D, Fhyo1_1Kingaku1E, Fhyo1_1Kingaku1_1D, Fhyo1_1Kingaku1_1E, Fhyo1_1Kingaku2D, Fhyo1_1Kingaku2D_Add, Fhyo1_1Kingaku2E_95Over, Fhyo1_1Kingaku2E_95Over_Add, Fhyo1_1Kingaku2E_95Under, Fhyo1_1Kingaku2E_95Under_Add}
            rowC_ZaiDivideVR051CalcRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiDivideVR051CalcRow)
            Return rowC_ZaiDivideVR051CalcRow
        End Function
    End Class
    
    Partial Public Class C_ZaiDivideVR051CalcRow
        
        Public Property Fhyo1_1Kingaku1_1E() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku1_1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2D() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2D_Add() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2D_AddColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku2D_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2D_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2E_95Over() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku2E_95Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2E_95Over_Add() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95Over_AddColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku2E_95Over_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95Over_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2E_95Under() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku2E_95Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2E_95Under_Add() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95Under_AddColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku2E_95Under_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku2E_95Under_AddColumn.ColumnName) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiDivideVR051CalcRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiDivideVR051CalcRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiDivideVR051CalcRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiDivideVR051CalcRow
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
