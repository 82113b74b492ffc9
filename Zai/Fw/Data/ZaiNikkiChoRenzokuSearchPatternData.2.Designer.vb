Partial Public Class ZaiNikkiChoRenzokuSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiNikkiChoRenzokuSearchPatternDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiNikkiChoRenzokuSearchPatternRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnSearchPatternName = New Global.System.Data.DataColumn("SearchPatternName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchPatternName)
            Me.columnSearchKbn = New Global.System.Data.DataColumn("SearchKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKbn)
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
            Me.columnSortNumberKbn = New Global.System.Data.DataColumn("SortNumberKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNumberKbn)
            Me.columnDisdlayKamokuNaibuID = New Global.System.Data.DataColumn("DisdlayKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisdlayKamokuNaibuID)
            Me.columnReceiptDataImportKbn = New Global.System.Data.DataColumn("ReceiptDataImportKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptDataImportKbn)
            Me.columnBankDataImportKbn = New Global.System.Data.DataColumn("BankDataImportKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankDataImportKbn)
            Me.columnColorInputKbn = New Global.System.Data.DataColumn("ColorInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorInputKbn)
            Me.columnColorZeiritsuKbn = New Global.System.Data.DataColumn("ColorZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorZeiritsuKbn)
            Me.columnColorKazeiKbnFrom = New Global.System.Data.DataColumn("ColorKazeiKbnFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorKazeiKbnFrom)
            Me.columnColorKazeiKbnTo = New Global.System.Data.DataColumn("ColorKazeiKbnTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorKazeiKbnTo)
            Me.columnColorSeikyuKbn = New Global.System.Data.DataColumn("ColorSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorSeikyuKbn)
            Me.columnColorBackColorRed = New Global.System.Data.DataColumn("ColorBackColorRed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBackColorRed)
            Me.columnColorBackColorGreen = New Global.System.Data.DataColumn("ColorBackColorGreen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBackColorGreen)
            Me.columnColorBackColorBlue = New Global.System.Data.DataColumn("ColorBackColorBlue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBackColorBlue)
            Me.columnKeigenZeiColorDisplayKbn = New Global.System.Data.DataColumn("KeigenZeiColorDisplayKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeigenZeiColorDisplayKbn)
            Me.columnKeigenZeiBackColorRed = New Global.System.Data.DataColumn("KeigenZeiBackColorRed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeigenZeiBackColorRed)
            Me.columnKeigenZeiBackColorGreen = New Global.System.Data.DataColumn("KeigenZeiBackColorGreen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeigenZeiBackColorGreen)
            Me.columnKeigenZeiBackColorBlue = New Global.System.Data.DataColumn("KeigenZeiBackColorBlue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeigenZeiBackColorBlue)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.columnImportShiwake = New Global.System.Data.DataColumn("ImportShiwake", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportShiwake)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnSerialNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnSerialNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiNikkiChoRenzokuSearchPatternRow() As M_ZaiNikkiChoRenzokuSearchPatternRow
            Return CType(Me.NewRow,M_ZaiNikkiChoRenzokuSearchPatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiNikkiChoRenzokuSearchPatternRow(builder)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiNikkiChoRenzokuSearchPatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_ZaiNikkiChoRenzokuSearchPatternRowChanged(Me, New M_ZaiNikkiChoRenzokuSearchPatternRowChangeEvent(CType(e.Row,M_ZaiNikkiChoRenzokuSearchPatternRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_ZaiNikkiChoRenzokuSearchPatternRowChanging(Me, New M_ZaiNikkiChoRenzokuSearchPatternRowChangeEvent(CType(e.Row,M_ZaiNikkiChoRenzokuSearchPatternRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_ZaiNikkiChoRenzokuSearchPatternRowDeleted(Me, New M_ZaiNikkiChoRenzokuSearchPatternRowChangeEvent(CType(e.Row,M_ZaiNikkiChoRenzokuSearchPatternRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_ZaiNikkiChoRenzokuSearchPatternRowDeleting(Me, New M_ZaiNikkiChoRenzokuSearchPatternRowChangeEvent(CType(e.Row,M_ZaiNikkiChoRenzokuSearchPatternRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiNikkiChoRenzokuSearchPatternRow(ByVal row As M_ZaiNikkiChoRenzokuSearchPatternRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiNikkiChoRenzokuSearchPatternData = New ZaiNikkiChoRenzokuSearchPatternData()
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
            attribute2.FixedValue = "M_ZaiNikkiChoRenzokuSearchPatternDataTable"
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
    Partial Public Class M_ZaiNikkiChoRenzokuSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiNikkiChoRenzokuSearchPattern As M_ZaiNikkiChoRenzokuSearchPatternDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiNikkiChoRenzokuSearchPattern = CType(Me.Table,M_ZaiNikkiChoRenzokuSearchPatternDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SerialNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchPatternName() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchPatternNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchPatternNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchPatternName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchPatternNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'SearchPatternName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchPatternNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'SearchKbn' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
