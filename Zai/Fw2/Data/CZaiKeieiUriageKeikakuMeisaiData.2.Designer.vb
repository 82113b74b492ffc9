Option Strict Off
Option Explicit On

Partial Public Class CZaiKeieiUriageKeikakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiUriageKeikakuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeieiUriageKeikakuMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMokuhyoGaku = New Global.System.Data.DataColumn("MokuhyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMokuhyoGaku)
            Me.columnRuikeiGaku = New Global.System.Data.DataColumn("RuikeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiGaku)
            Me.columnTasseiritsu = New Global.System.Data.DataColumn("Tasseiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasseiritsu)
            Me.columnMokuhyoUriage = New Global.System.Data.DataColumn("MokuhyoUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMokuhyoUriage)
            Me.columnMikomigaku = New Global.System.Data.DataColumn("Mikomigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMikomigaku)
            Me.columnUriageEra1 = New Global.System.Data.DataColumn("UriageEra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra1)
            Me.columnUriageEra2 = New Global.System.Data.DataColumn("UriageEra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra2)
            Me.columnUriageEra3 = New Global.System.Data.DataColumn("UriageEra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra3)
            Me.columnUriageEra4 = New Global.System.Data.DataColumn("UriageEra4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra4)
            Me.columnUriageEra5 = New Global.System.Data.DataColumn("UriageEra5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra5)
            Me.columnUriageEra6 = New Global.System.Data.DataColumn("UriageEra6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra6)
            Me.columnUriageEra7 = New Global.System.Data.DataColumn("UriageEra7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra7)
            Me.columnUriageEra8 = New Global.System.Data.DataColumn("UriageEra8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra8)
            Me.columnUriageEra9 = New Global.System.Data.DataColumn("UriageEra9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra9)
            Me.columnUriageEra10 = New Global.System.Data.DataColumn("UriageEra10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra10)
            Me.columnUriageEra11 = New Global.System.Data.DataColumn("UriageEra11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra11)
            Me.columnUriageEra12 = New Global.System.Data.DataColumn("UriageEra12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageEra12)
            Me.columnUriageNen1 = New Global.System.Data.DataColumn("UriageNen1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen1)
            Me.columnUriageNen2 = New Global.System.Data.DataColumn("UriageNen2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen2)
            Me.columnUriageNen3 = New Global.System.Data.DataColumn("UriageNen3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen3)
            Me.columnUriageNen4 = New Global.System.Data.DataColumn("UriageNen4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen4)
            Me.columnUriageNen5 = New Global.System.Data.DataColumn("UriageNen5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen5)
            Me.columnUriageNen6 = New Global.System.Data.DataColumn("UriageNen6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen6)
            Me.columnUriageNen7 = New Global.System.Data.DataColumn("UriageNen7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen7)
            Me.columnUriageNen8 = New Global.System.Data.DataColumn("UriageNen8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen8)
            Me.columnUriageNen9 = New Global.System.Data.DataColumn("UriageNen9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen9)
            Me.columnUriageNen10 = New Global.System.Data.DataColumn("UriageNen10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen10)
            Me.columnUriageNen11 = New Global.System.Data.DataColumn("UriageNen11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen11)
            Me.columnUriageNen12 = New Global.System.Data.DataColumn("UriageNen12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageNen12)
            Me.columnUriageTsuki1 = New Global.System.Data.DataColumn("UriageTsuki1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki1)
            Me.columnUriageTsuki2 = New Global.System.Data.DataColumn("UriageTsuki2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki2)
            Me.columnUriageTsuki3 = New Global.System.Data.DataColumn("UriageTsuki3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki3)
            Me.columnUriageTsuki4 = New Global.System.Data.DataColumn("UriageTsuki4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki4)
            Me.columnUriageTsuki5 = New Global.System.Data.DataColumn("UriageTsuki5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki5)
            Me.columnUriageTsuki6 = New Global.System.Data.DataColumn("UriageTsuki6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki6)
            Me.columnUriageTsuki7 = New Global.System.Data.DataColumn("UriageTsuki7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki7)
            Me.columnUriageTsuki8 = New Global.System.Data.DataColumn("UriageTsuki8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki8)
            Me.columnUriageTsuki9 = New Global.System.Data.DataColumn("UriageTsuki9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki9)
            Me.columnUriageTsuki10 = New Global.System.Data.DataColumn("UriageTsuki10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki10)
            Me.columnUriageTsuki11 = New Global.System.Data.DataColumn("UriageTsuki11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki11)
            Me.columnUriageTsuki12 = New Global.System.Data.DataColumn("UriageTsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTsuki12)
            Me.columnTsukiUriageKingaku1 = New Global.System.Data.DataColumn("TsukiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku1)
            Me.columnTsukiUriageKingaku2 = New Global.System.Data.DataColumn("TsukiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku2)
            Me.columnTsukiUriageKingaku3 = New Global.System.Data.DataColumn("TsukiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku3)
            Me.columnTsukiUriageKingaku4 = New Global.System.Data.DataColumn("TsukiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku4)
            Me.columnTsukiUriageKingaku5 = New Global.System.Data.DataColumn("TsukiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku5)
            Me.columnTsukiUriageKingaku6 = New Global.System.Data.DataColumn("TsukiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku6)
            Me.columnTsukiUriageKingaku7 = New Global.System.Data.DataColumn("TsukiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku7)
            Me.columnTsukiUriageKingaku8 = New Global.System.Data.DataColumn("TsukiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku8)
            Me.columnTsukiUriageKingaku9 = New Global.System.Data.DataColumn("TsukiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku9)
            Me.columnTsukiUriageKingaku10 = New Global.System.Data.DataColumn("TsukiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku10)
            Me.columnTsukiUriageKingaku11 = New Global.System.Data.DataColumn("TsukiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku11)
            Me.columnTsukiUriageKingaku12 = New Global.System.Data.DataColumn("TsukiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiUriageKingaku12)
            Me.columnRuikeiKingaku1 = New Global.System.Data.DataColumn("RuikeiKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku1)
            Me.columnRuikeiKingaku2 = New Global.System.Data.DataColumn("RuikeiKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku2)
            Me.columnRuikeiKingaku3 = New Global.System.Data.DataColumn("RuikeiKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku3)
            Me.columnRuikeiKingaku4 = New Global.System.Data.DataColumn("RuikeiKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku4)
            Me.columnRuikeiKingaku5 = New Global.System.Data.DataColumn("RuikeiKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku5)
            Me.columnRuikeiKingaku6 = New Global.System.Data.DataColumn("RuikeiKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku6)
            Me.columnRuikeiKingaku7 = New Global.System.Data.DataColumn("RuikeiKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku7)
            Me.columnRuikeiKingaku8 = New Global.System.Data.DataColumn("RuikeiKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku8)
            Me.columnRuikeiKingaku9 = New Global.System.Data.DataColumn("RuikeiKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku9)
            Me.columnRuikeiKingaku10 = New Global.System.Data.DataColumn("RuikeiKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku10)
            Me.columnRuikeiKingaku11 = New Global.System.Data.DataColumn("RuikeiKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku11)
            Me.columnRuikeiKingaku12 = New Global.System.Data.DataColumn("RuikeiKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku12)
            Me.columnHeikinUriage = New Global.System.Data.DataColumn("HeikinUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinUriage)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKeieiUriageKeikakuMeisaiRow() As C_ZaiKeieiUriageKeikakuMeisaiRow
            Return CType(Me.NewRow,C_ZaiKeieiUriageKeikakuMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKeieiUriageKeikakuMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKeieiUriageKeikakuMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKeieiUriageKeikakuMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiUriageKeikakuMeisaiRowChanged(Me, New C_ZaiKeieiUriageKeikakuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiUriageKeikakuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKeieiUriageKeikakuMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiUriageKeikakuMeisaiRowChanging(Me, New C_ZaiKeieiUriageKeikakuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiUriageKeikakuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKeieiUriageKeikakuMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiUriageKeikakuMeisaiRowDeleted(Me, New C_ZaiKeieiUriageKeikakuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiUriageKeikakuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKeieiUriageKeikakuMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiUriageKeikakuMeisaiRowDeleting(Me, New C_ZaiKeieiUriageKeikakuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiUriageKeikakuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKeieiUriageKeikakuMeisaiRow(ByVal row As C_ZaiKeieiUriageKeikakuMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKeieiUriageKeikakuMeisaiData = New CZaiKeieiUriageKeikakuMeisaiData()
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
            attribute2.FixedValue = "C_ZaiKeieiUriageKeikakuMeisaiDataTable"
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
    Partial Public Class C_ZaiKeieiUriageKeikakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKeieiUriageKeikakuMeisai As C_ZaiKeieiUriageKeikakuMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKeieiUriageKeikakuMeisai = CType(Me.Table,C_ZaiKeieiUriageKeikakuMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMokuhyoGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MokuhyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'MokuhyoGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTasseiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TasseiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TasseiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tasseiritsu() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TasseiritsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'Tasseiritsu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TasseiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMokuhyoUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MokuhyoUriage() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoUriageColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'MokuhyoUriage' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomigaku() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MikomigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MikomigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Mikomigaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MikomigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'Mikomigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MikomigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
