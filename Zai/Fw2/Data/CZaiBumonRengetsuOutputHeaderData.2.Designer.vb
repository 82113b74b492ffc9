Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonRengetsuOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class C_ZaiBumonRengetsuOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonRengetsuOutputHeaderRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnTitleKbn = New Global.System.Data.DataColumn("TitleKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleKbn)
            Me.columnShoTitle = New Global.System.Data.DataColumn("ShoTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoTitle)
            Me.columnBumonName = New Global.System.Data.DataColumn("BumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnFromJigyoNendoGGG = New Global.System.Data.DataColumn("FromJigyoNendoGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoGGG)
            Me.columnFromJigyoNendoYY = New Global.System.Data.DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New Global.System.Data.DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New Global.System.Data.DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnTeishutsuGengo = New Global.System.Data.DataColumn("TeishutsuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuGengo)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnJisseki = New Global.System.Data.DataColumn("Jisseki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJisseki)
            Me.columnHaifuGakuKbn = New Global.System.Data.DataColumn("HaifuGakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuGakuKbn)
            Me.columnToJigyoNendoGGG = New Global.System.Data.DataColumn("ToJigyoNendoGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoGGG)
            Me.columnToJigyoNendoYY = New Global.System.Data.DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New Global.System.Data.DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New Global.System.Data.DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            Me.columnEra1 = New Global.System.Data.DataColumn("Era1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra1)
            Me.columnNen1 = New Global.System.Data.DataColumn("Nen1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen1)
            Me.columnTsuki1 = New Global.System.Data.DataColumn("Tsuki1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki1)
            Me.columnEra2 = New Global.System.Data.DataColumn("Era2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra2)
            Me.columnNen2 = New Global.System.Data.DataColumn("Nen2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen2)
            Me.columnTsuki2 = New Global.System.Data.DataColumn("Tsuki2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki2)
            Me.columnEra3 = New Global.System.Data.DataColumn("Era3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra3)
            Me.columnNen3 = New Global.System.Data.DataColumn("Nen3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen3)
            Me.columnTsuki3 = New Global.System.Data.DataColumn("Tsuki3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki3)
            Me.columnEra4 = New Global.System.Data.DataColumn("Era4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra4)
            Me.columnNen4 = New Global.System.Data.DataColumn("Nen4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen4)
            Me.columnTsuki4 = New Global.System.Data.DataColumn("Tsuki4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki4)
            Me.columnEra5 = New Global.System.Data.DataColumn("Era5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra5)
            Me.columnNen5 = New Global.System.Data.DataColumn("Nen5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen5)
            Me.columnTsuki5 = New Global.System.Data.DataColumn("Tsuki5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki5)
            Me.columnEra6 = New Global.System.Data.DataColumn("Era6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra6)
            Me.columnNen6 = New Global.System.Data.DataColumn("Nen6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen6)
            Me.columnTsuki6 = New Global.System.Data.DataColumn("Tsuki6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki6)
            Me.columnEra7 = New Global.System.Data.DataColumn("Era7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra7)
            Me.columnNen7 = New Global.System.Data.DataColumn("Nen7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen7)
            Me.columnTsuki7 = New Global.System.Data.DataColumn("Tsuki7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki7)
            Me.columnEra8 = New Global.System.Data.DataColumn("Era8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra8)
            Me.columnNen8 = New Global.System.Data.DataColumn("Nen8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen8)
            Me.columnTsuki8 = New Global.System.Data.DataColumn("Tsuki8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki8)
            Me.columnEra9 = New Global.System.Data.DataColumn("Era9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra9)
            Me.columnNen9 = New Global.System.Data.DataColumn("Nen9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen9)
            Me.columnTsuki9 = New Global.System.Data.DataColumn("Tsuki9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki9)
            Me.columnEra10 = New Global.System.Data.DataColumn("Era10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra10)
            Me.columnNen10 = New Global.System.Data.DataColumn("Nen10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen10)
            Me.columnTsuki10 = New Global.System.Data.DataColumn("Tsuki10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki10)
            Me.columnEra11 = New Global.System.Data.DataColumn("Era11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra11)
            Me.columnNen11 = New Global.System.Data.DataColumn("Nen11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen11)
            Me.columnTsuki11 = New Global.System.Data.DataColumn("Tsuki11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki11)
            Me.columnEra12 = New Global.System.Data.DataColumn("Era12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra12)
            Me.columnNen12 = New Global.System.Data.DataColumn("Nen12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen12)
            Me.columnTsuki12 = New Global.System.Data.DataColumn("Tsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki12)
            Me.columnNinzuTsuki1 = New Global.System.Data.DataColumn("NinzuTsuki1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki1)
            Me.columnNinzuTsuki2 = New Global.System.Data.DataColumn("NinzuTsuki2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki2)
            Me.columnNinzuTsuki3 = New Global.System.Data.DataColumn("NinzuTsuki3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki3)
            Me.columnNinzuTsuki4 = New Global.System.Data.DataColumn("NinzuTsuki4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki4)
            Me.columnNinzuTsuki5 = New Global.System.Data.DataColumn("NinzuTsuki5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki5)
            Me.columnNinzuTsuki6 = New Global.System.Data.DataColumn("NinzuTsuki6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki6)
            Me.columnNinzuTsuki7 = New Global.System.Data.DataColumn("NinzuTsuki7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki7)
            Me.columnNinzuTsuki8 = New Global.System.Data.DataColumn("NinzuTsuki8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki8)
            Me.columnNinzuTsuki9 = New Global.System.Data.DataColumn("NinzuTsuki9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki9)
            Me.columnNinzuTsuki10 = New Global.System.Data.DataColumn("NinzuTsuki10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki10)
            Me.columnNinzuTsuki11 = New Global.System.Data.DataColumn("NinzuTsuki11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki11)
            Me.columnNinzuTsuki12 = New Global.System.Data.DataColumn("NinzuTsuki12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzuTsuki12)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTsukisu, Me.columnBumonCode, Me.columnTitleKbn}, true))
            Me.columnTsukisu.AllowDBNull = false
            Me.columnBumonCode.AllowDBNull = false
            Me.columnTitleKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonRengetsuOutputHeaderRow() As C_ZaiBumonRengetsuOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiBumonRengetsuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonRengetsuOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonRengetsuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonRengetsuOutputHeaderRowChanged(Me, New C_ZaiBumonRengetsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonRengetsuOutputHeaderRowChanging(Me, New C_ZaiBumonRengetsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonRengetsuOutputHeaderRowDeleted(Me, New C_ZaiBumonRengetsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonRengetsuOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonRengetsuOutputHeaderRowDeleting(Me, New C_ZaiBumonRengetsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonRengetsuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonRengetsuOutputHeaderRow(ByVal row As C_ZaiBumonRengetsuOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonRengetsuOutputHeaderData = New CZaiBumonRengetsuOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiBumonRengetsuOutputHeaderDataTable"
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
    Partial Public Class C_ZaiBumonRengetsuOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonRengetsuOutputHeader As C_ZaiBumonRengetsuOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonRengetsuOutputHeader = CType(Me.Table,C_ZaiBumonRengetsuOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TsukisuColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonCodeColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TitleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TitleKbn() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TitleKbnColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShoTitle() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ShoTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ShoTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShoTitle() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ShoTitleColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'ShoTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ShoTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'BumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoGGG() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoGGG() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoGGGColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'FromJigyoNendoGGG' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
