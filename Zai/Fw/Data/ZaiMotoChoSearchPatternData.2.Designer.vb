Option Strict Off
Option Explicit On

Partial Public Class ZaiMotoChoSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiMotoChoSearchPatternDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiMotoChoSearchPatternRow)
        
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
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnKessanShiwakeKbn = New Global.System.Data.DataColumn("KessanShiwakeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanShiwakeKbn)
            Me.columnMotoChoKinoKbn = New Global.System.Data.DataColumn("MotoChoKinoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKinoKbn)
            Me.columnMotoChoInputKbn = New Global.System.Data.DataColumn("MotoChoInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoInputKbn)
            Me.columnMotoChoZeiritsuKbn = New Global.System.Data.DataColumn("MotoChoZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoZeiritsuKbn)
            Me.columnMotoChoKazeiKbnFrom = New Global.System.Data.DataColumn("MotoChoKazeiKbnFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKazeiKbnFrom)
            Me.columnMotoChoKazeiKbnTo = New Global.System.Data.DataColumn("MotoChoKazeiKbnTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKazeiKbnTo)
            Me.columnMotoChoSeikyuKbn = New Global.System.Data.DataColumn("MotoChoSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoSeikyuKbn)
            Me.columnMotoChoBackColorRed = New Global.System.Data.DataColumn("MotoChoBackColorRed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoBackColorRed)
            Me.columnMotoChoBackColorGreen = New Global.System.Data.DataColumn("MotoChoBackColorGreen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoBackColorGreen)
            Me.columnMotoChoBackColorBlue = New Global.System.Data.DataColumn("MotoChoBackColorBlue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoBackColorBlue)
            Me.columnMotoChoKeigenZeiColorDisplayKbn = New Global.System.Data.DataColumn("MotoChoKeigenZeiColorDisplayKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKeigenZeiColorDisplayKbn)
            Me.columnMotoChoKeigenZeiBackColorRed = New Global.System.Data.DataColumn("MotoChoKeigenZeiBackColorRed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKeigenZeiBackColorRed)
            Me.columnMotoChoKeigenZeiBackColorGreen = New Global.System.Data.DataColumn("MotoChoKeigenZeiBackColorGreen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKeigenZeiBackColorGreen)
            Me.columnMotoChoKeigenZeiBackColorBlue = New Global.System.Data.DataColumn("MotoChoKeigenZeiBackColorBlue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotoChoKeigenZeiBackColorBlue)
            Me.columnSearchMonthFrom = New Global.System.Data.DataColumn("SearchMonthFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchMonthFrom)
            Me.columnSearchDayFrom = New Global.System.Data.DataColumn("SearchDayFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchDayFrom)
            Me.columnSearchMonthTo = New Global.System.Data.DataColumn("SearchMonthTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchMonthTo)
            Me.columnSearchDayTo = New Global.System.Data.DataColumn("SearchDayTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchDayTo)
            Me.columnSearchDenpyoNumberFrom = New Global.System.Data.DataColumn("SearchDenpyoNumberFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchDenpyoNumberFrom)
            Me.columnSearchDenpyoNumberTo = New Global.System.Data.DataColumn("SearchDenpyoNumberTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchDenpyoNumberTo)
            Me.columnSearchKamokuNaibuIDFrom = New Global.System.Data.DataColumn("SearchKamokuNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKamokuNaibuIDFrom)
            Me.columnSearchHojoNaibuIDFrom = New Global.System.Data.DataColumn("SearchHojoNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchHojoNaibuIDFrom)
            Me.columnSearchKamokuNaibuIDTo = New Global.System.Data.DataColumn("SearchKamokuNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKamokuNaibuIDTo)
            Me.columnSearchHojoNaibuIDTo = New Global.System.Data.DataColumn("SearchHojoNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchHojoNaibuIDTo)
            Me.columnSearchKariKashiKbn = New Global.System.Data.DataColumn("SearchKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKariKashiKbn)
            Me.columnSearchBumonNaibuIDFrom = New Global.System.Data.DataColumn("SearchBumonNaibuIDFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchBumonNaibuIDFrom)
            Me.columnSearchBumonNaibuIDTo = New Global.System.Data.DataColumn("SearchBumonNaibuIDTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchBumonNaibuIDTo)
            Me.columnSearchKingakuFrom = New Global.System.Data.DataColumn("SearchKingakuFrom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKingakuFrom)
            Me.columnSearchKingakuTo = New Global.System.Data.DataColumn("SearchKingakuTo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKingakuTo)
            Me.columnSearchTekiyo = New Global.System.Data.DataColumn("SearchTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchTekiyo)
            Me.columnSearchInputKbn = New Global.System.Data.DataColumn("SearchInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchInputKbn)
            Me.columnSearchZeiritsuKbn = New Global.System.Data.DataColumn("SearchZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchZeiritsuKbn)
            Me.columnSearchKazeiKbnFrom = New Global.System.Data.DataColumn("SearchKazeiKbnFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKazeiKbnFrom)
            Me.columnSearchKazeiKbnTo = New Global.System.Data.DataColumn("SearchKazeiKbnTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKazeiKbnTo)
            Me.columnSearchSeikyuKbn = New Global.System.Data.DataColumn("SearchSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchSeikyuKbn)
            Me.columnSearchZeikomiSanmanKbn = New Global.System.Data.DataColumn("SearchZeikomiSanmanKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchZeikomiSanmanKbn)
            Me.columnSearchKakuninMarkNaibuID = New Global.System.Data.DataColumn("SearchKakuninMarkNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKakuninMarkNaibuID)
            Me.columnSearchFusenColorKbn = New Global.System.Data.DataColumn("SearchFusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchFusenColorKbn)
            Me.columnSearchFusenText = New Global.System.Data.DataColumn("SearchFusenText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchFusenText)
            Me.columnSearchNaibuTorihikiKbn = New Global.System.Data.DataColumn("SearchNaibuTorihikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchNaibuTorihikiKbn)
            Me.columnSearchKaishiZandaka = New Global.System.Data.DataColumn("SearchKaishiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchKaishiZandaka)
            Me.columnSearchReceiptDataImportKbn = New Global.System.Data.DataColumn("SearchReceiptDataImportKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchReceiptDataImportKbn)
            Me.columnSearchBankDataImportKbn = New Global.System.Data.DataColumn("SearchBankDataImportKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchBankDataImportKbn)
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
        Public Function NewM_ZaiMotoChoSearchPatternRow() As M_ZaiMotoChoSearchPatternRow
            Return CType(Me.NewRow,M_ZaiMotoChoSearchPatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiMotoChoSearchPatternRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiMotoChoSearchPatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiMotoChoSearchPatternRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiMotoChoSearchPatternRowChanged(Me, New M_ZaiMotoChoSearchPatternRowChangeEvent(CType(e.Row,M_ZaiMotoChoSearchPatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiMotoChoSearchPatternRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiMotoChoSearchPatternRowChanging(Me, New M_ZaiMotoChoSearchPatternRowChangeEvent(CType(e.Row,M_ZaiMotoChoSearchPatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiMotoChoSearchPatternRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiMotoChoSearchPatternRowDeleted(Me, New M_ZaiMotoChoSearchPatternRowChangeEvent(CType(e.Row,M_ZaiMotoChoSearchPatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiMotoChoSearchPatternRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiMotoChoSearchPatternRowDeleting(Me, New M_ZaiMotoChoSearchPatternRowChangeEvent(CType(e.Row,M_ZaiMotoChoSearchPatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiMotoChoSearchPatternRow(ByVal row As M_ZaiMotoChoSearchPatternRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiMotoChoSearchPatternData = New ZaiMotoChoSearchPatternData()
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
            attribute2.FixedValue = "M_ZaiMotoChoSearchPatternDataTable"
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
    Partial Public Class M_ZaiMotoChoSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiMotoChoSearchPattern As M_ZaiMotoChoSearchPatternDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiMotoChoSearchPattern = CType(Me.Table,M_ZaiMotoChoSearchPatternDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SerialNumberColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchPatternName() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchPatternNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchPatternNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchPatternName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchPatternNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchPatternName' �̒l�� D"& _ 
                            "BNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchPatternNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.KamokuNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'KamokuNaibuID' �̒l�� DB"& _ 
                            "Null �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.HojoNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'HojoNaibuID' �̒l�� DBNu"& _ 
                            "ll �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.BumonNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'BumonNaibuID' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
