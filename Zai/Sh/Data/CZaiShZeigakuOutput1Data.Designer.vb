Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShZeigakuOutput1Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiShZeigakuOutput1Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiShZeigakuOutput1Data"
    
    Private tableC_ZaiShZeigakuOutput1 As C_ZaiShZeigakuOutput1DataTable
    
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
            If (Not (ds.Tables("C_ZaiShZeigakuOutput1")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShZeigakuOutput1DataTable(ds.Tables("C_ZaiShZeigakuOutput1")))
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
    Public ReadOnly Property C_ZaiShZeigakuOutput1() As C_ZaiShZeigakuOutput1DataTable
        Get
            Return Me.tableC_ZaiShZeigakuOutput1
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
        Dim cln As CZaiShZeigakuOutput1Data = CType(MyBase.Clone,CZaiShZeigakuOutput1Data)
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
            If (Not (ds.Tables("C_ZaiShZeigakuOutput1")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShZeigakuOutput1DataTable(ds.Tables("C_ZaiShZeigakuOutput1")))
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
        Me.tableC_ZaiShZeigakuOutput1 = CType(MyBase.Tables("C_ZaiShZeigakuOutput1"),C_ZaiShZeigakuOutput1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiShZeigakuOutput1) Is Nothing) Then
                Me.tableC_ZaiShZeigakuOutput1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiShZeigakuOutput1Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiShZeigakuOutput1 = New C_ZaiShZeigakuOutput1DataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShZeigakuOutput1)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiShZeigakuOutput1() As Boolean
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
        Dim ds As CZaiShZeigakuOutput1Data = New CZaiShZeigakuOutput1Data()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiShZeigakuOutput1DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput1Row)
        
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanEra As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanYY As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanMM As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanDD As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanEra As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanYY As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanMM As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanDD As Global.System.Data.DataColumn
        
        Private columnJisseki1 As Global.System.Data.DataColumn
        
        Private columnJisseki2 As Global.System.Data.DataColumn
        
        Private columnJisseki3 As Global.System.Data.DataColumn
        
        Private columnJisseki4 As Global.System.Data.DataColumn
        
        Private columnJisseki5 As Global.System.Data.DataColumn
        
        Private columnJisseki6 As Global.System.Data.DataColumn
        
        Private columnJisseki7 As Global.System.Data.DataColumn
        
        Private columnJisseki8 As Global.System.Data.DataColumn
        
        Private columnJisseki9 As Global.System.Data.DataColumn
        
        Private columnJisseki10 As Global.System.Data.DataColumn
        
        Private columnJisseki11 As Global.System.Data.DataColumn
        
        Private columnJisseki12 As Global.System.Data.DataColumn
        
        Private columnJisseki13 As Global.System.Data.DataColumn
        
        Private columnJisseki14 As Global.System.Data.DataColumn
        
        Private columnJisseki15 As Global.System.Data.DataColumn
        
        Private columnJisseki16 As Global.System.Data.DataColumn
        
        Private columnJisseki17 As Global.System.Data.DataColumn
        
        Private columnJisseki18 As Global.System.Data.DataColumn
        
        Private columnJisseki19 As Global.System.Data.DataColumn
        
        Private columnJisseki20 As Global.System.Data.DataColumn
        
        Private columnJisseki21 As Global.System.Data.DataColumn
        
        Private columnYosoku1 As Global.System.Data.DataColumn
        
        Private columnYosoku2 As Global.System.Data.DataColumn
        
        Private columnYosoku3 As Global.System.Data.DataColumn
        
        Private columnYosoku4 As Global.System.Data.DataColumn
        
        Private columnYosoku5 As Global.System.Data.DataColumn
        
        Private columnYosoku6 As Global.System.Data.DataColumn
        
        Private columnYosoku7 As Global.System.Data.DataColumn
        
        Private columnYosoku8 As Global.System.Data.DataColumn
        
        Private columnYosoku9 As Global.System.Data.DataColumn
        
        Private columnYosoku10 As Global.System.Data.DataColumn
        
        Private columnYosoku11 As Global.System.Data.DataColumn
        
        Private columnYosoku12 As Global.System.Data.DataColumn
        
        Private columnYosoku13 As Global.System.Data.DataColumn
        
        Private columnYosoku14 As Global.System.Data.DataColumn
        
        Private columnYosoku15 As Global.System.Data.DataColumn
        
        Private columnYosoku16 As Global.System.Data.DataColumn
        
        Private columnYosoku17 As Global.System.Data.DataColumn
        
        Private columnYosoku18 As Global.System.Data.DataColumn
        
        Private columnYosoku19 As Global.System.Data.DataColumn
        
        Private columnYosoku20 As Global.System.Data.DataColumn
        
        Private columnYosoku21 As Global.System.Data.DataColumn
        
        Private columnZenJisseki1 As Global.System.Data.DataColumn
        
        Private columnZenJisseki2 As Global.System.Data.DataColumn
        
        Private columnZenJisseki3 As Global.System.Data.DataColumn
        
        Private columnZenJisseki4 As Global.System.Data.DataColumn
        
        Private columnZenJisseki5 As Global.System.Data.DataColumn
        
        Private columnZenJisseki6 As Global.System.Data.DataColumn
        
        Private columnZenJisseki7 As Global.System.Data.DataColumn
        
        Private columnZenJisseki8 As Global.System.Data.DataColumn
        
        Private columnZenJisseki9 As Global.System.Data.DataColumn
        
        Private columnZenJisseki10 As Global.System.Data.DataColumn
        
        Private columnZenJisseki11 As Global.System.Data.DataColumn
        
        Private columnZenJisseki12 As Global.System.Data.DataColumn
        
        Private columnZenJisseki13 As Global.System.Data.DataColumn
        
        Private columnZenJisseki14 As Global.System.Data.DataColumn
        
        Private columnZenJisseki15 As Global.System.Data.DataColumn
        
        Private columnZenJisseki16 As Global.System.Data.DataColumn
        
        Private columnZenJisseki17 As Global.System.Data.DataColumn
        
        Private columnZenJisseki18 As Global.System.Data.DataColumn
        
        Private columnZenJisseki19 As Global.System.Data.DataColumn
        
        Private columnZenJisseki20 As Global.System.Data.DataColumn
        
        Private columnZenJisseki21 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki1 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki2 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki3 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki4 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki5 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki6 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki7 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki8 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki9 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki10 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki11 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki12 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki13 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki14 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki15 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki16 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki17 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki18 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki19 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki20 As Global.System.Data.DataColumn
        
        Private columnZenZenJisseki21 As Global.System.Data.DataColumn
        
        Private columnKbnName13 As Global.System.Data.DataColumn
        
        Private columnKbnName23 As Global.System.Data.DataColumn
        
        Private columnKbnName33 As Global.System.Data.DataColumn
        
        Private columnKingakuA1 As Global.System.Data.DataColumn
        
        Private columnKingakuA1_1 As Global.System.Data.DataColumn
        
        Private columnKingakuA2 As Global.System.Data.DataColumn
        
        Private columnKingakuA3 As Global.System.Data.DataColumn
        
        Private columnKingakuA4 As Global.System.Data.DataColumn
        
        Private columnKingakuA5 As Global.System.Data.DataColumn
        
        Private columnKingakuA5_1 As Global.System.Data.DataColumn
        
        Private columnKingakuA6 As Global.System.Data.DataColumn
        
        Private columnKingakuA7 As Global.System.Data.DataColumn
        
        Private columnKingakuA8 As Global.System.Data.DataColumn
        
        Private columnKingakuA9 As Global.System.Data.DataColumn
        
        Private columnKingakuB1 As Global.System.Data.DataColumn
        
        Private columnKingakuB1_1 As Global.System.Data.DataColumn
        
        Private columnKingakuB2 As Global.System.Data.DataColumn
        
        Private columnKingakuB3 As Global.System.Data.DataColumn
        
        Private columnKingakuB4 As Global.System.Data.DataColumn
        
        Private columnKingakuB5 As Global.System.Data.DataColumn
        
        Private columnKingakuB5_1 As Global.System.Data.DataColumn
        
        Private columnKingakuB6 As Global.System.Data.DataColumn
        
        Private columnKingakuB7 As Global.System.Data.DataColumn
        
        Private columnKingakuB8 As Global.System.Data.DataColumn
        
        Private columnKingakuB9 As Global.System.Data.DataColumn
        
        Private columnKingakuC1 As Global.System.Data.DataColumn
        
        Private columnKingakuC1_1 As Global.System.Data.DataColumn
        
        Private columnKingakuC1_2 As Global.System.Data.DataColumn
        
        Private columnKingakuC2 As Global.System.Data.DataColumn
        
        Private columnKingakuC3 As Global.System.Data.DataColumn
        
        Private columnKingakuC4 As Global.System.Data.DataColumn
        
        Private columnKingakuC5 As Global.System.Data.DataColumn
        
        Private columnKingakuC5_1 As Global.System.Data.DataColumn
        
        Private columnKingakuC5_2 As Global.System.Data.DataColumn
        
        Private columnKingakuC6 As Global.System.Data.DataColumn
        
        Private columnKingakuC7 As Global.System.Data.DataColumn
        
        Private columnKingakuC8 As Global.System.Data.DataColumn
        
        Private columnKingakuC9 As Global.System.Data.DataColumn
        
        Private columnKingakuD1 As Global.System.Data.DataColumn
        
        Private columnKingakuD1_1 As Global.System.Data.DataColumn
        
        Private columnKingakuD1_2 As Global.System.Data.DataColumn
        
        Private columnKingakuD2 As Global.System.Data.DataColumn
        
        Private columnKingakuD3 As Global.System.Data.DataColumn
        
        Private columnKingakuD4 As Global.System.Data.DataColumn
        
        Private columnKingakuD5 As Global.System.Data.DataColumn
        
        Private columnKingakuD5_1 As Global.System.Data.DataColumn
        
        Private columnKingakuD5_2 As Global.System.Data.DataColumn
        
        Private columnKingakuD6 As Global.System.Data.DataColumn
        
        Private columnKingakuD7 As Global.System.Data.DataColumn
        
        Private columnKingakuD8 As Global.System.Data.DataColumn
        
        Private columnKingakuD9 As Global.System.Data.DataColumn
        
        Private columnKingakuD10 As Global.System.Data.DataColumn
        
        Private columnJokenShori As Global.System.Data.DataColumn
        
        Private columnJokenSanshutsu As Global.System.Data.DataColumn
        
        Private columnJokenKazeiKbn As Global.System.Data.DataColumn
        
        Private columnJokenAnbunKbn1 As Global.System.Data.DataColumn
        
        Private columnJoKenWariai1 As Global.System.Data.DataColumn
        
        Private columnShutsuKbnC As Global.System.Data.DataColumn
        
        Private columnJokenShohizei As Global.System.Data.DataColumn
        
        Private columnJokenGyoshu As Global.System.Data.DataColumn
        
        Private columnJokenAnbunKbn2 As Global.System.Data.DataColumn
        
        Private columnJoKenWariai2 As Global.System.Data.DataColumn
        
        Private columnJokenKanniShohizei As Global.System.Data.DataColumn
        
        Private columnJokenKanniShiireZeigaku As Global.System.Data.DataColumn
        
        Private columnJokenHonsokuShiireZeigaku As Global.System.Data.DataColumn
        
        Private columnSankoNo1 As Global.System.Data.DataColumn
        
        Private columnSankoShurui1 As Global.System.Data.DataColumn
        
        Private columnSankoTeishutsubi1 As Global.System.Data.DataColumn
        
        Private columnSankoKaishibi1 As Global.System.Data.DataColumn
        
        Private columnSankoNo2 As Global.System.Data.DataColumn
        
        Private columnSankoShurui2 As Global.System.Data.DataColumn
        
        Private columnSankoTeishutsubi2 As Global.System.Data.DataColumn
        
        Private columnSankoKaishibi2 As Global.System.Data.DataColumn
        
        Private columnSankoNo3 As Global.System.Data.DataColumn
        
        Private columnSankoShurui3 As Global.System.Data.DataColumn
        
        Private columnSankoTeishutsubi3 As Global.System.Data.DataColumn
        
        Private columnSankoKaishibi3 As Global.System.Data.DataColumn
        
        Private columnSankoNo4 As Global.System.Data.DataColumn
        
        Private columnSankoShurui4 As Global.System.Data.DataColumn
        
        Private columnSankoTeishutsubi4 As Global.System.Data.DataColumn
        
        Private columnSankoKaishibi4 As Global.System.Data.DataColumn
        
        Private columnSankoNo5 As Global.System.Data.DataColumn
        
        Private columnSankoShurui5 As Global.System.Data.DataColumn
        
        Private columnSankoTeishutsubi5 As Global.System.Data.DataColumn
        
        Private columnSankoKaishibi5 As Global.System.Data.DataColumn
        
        Private columnShutsuKbnG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiShZeigakuOutput1"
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
        Public ReadOnly Property KazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKazeiKikanEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikanEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKazeiKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKazeiKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKazeiKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKazeiKikanEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikanEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKazeiKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKazeiKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKazeiKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jisseki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisseki9
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShZeigakuOutput1RowChanging As C_ZaiShZeigakuOutput1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShZeigakuOutput1RowChanged As C_ZaiShZeigakuOutput1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShZeigakuOutput1RowDeleting As C_ZaiShZeigakuOutput1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShZeigakuOutput1RowDeleted As C_ZaiShZeigakuOutput1RowChangeEventHandler
        
    End Class
    
End Class
