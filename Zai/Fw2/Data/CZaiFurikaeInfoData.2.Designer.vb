Partial Public Class CZaiFurikaeInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiFurikaeInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiFurikaeInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnTanitsuFukugoKbn = New Global.System.Data.DataColumn("TanitsuFukugoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuFukugoKbn)
            Me.columnKariTanitsuUIKanriID = New Global.System.Data.DataColumn("KariTanitsuUIKanriID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTanitsuUIKanriID)
            Me.columnKariDeleteKbn = New Global.System.Data.DataColumn("KariDeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariDeleteKbn)
            Me.columnKariInputSortNumber = New Global.System.Data.DataColumn("KariInputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputSortNumber)
            Me.columnKariKamokuNaibuID = New Global.System.Data.DataColumn("KariKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuID)
            Me.columnKariHojoNaibuID = New Global.System.Data.DataColumn("KariHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuID)
            Me.columnKariBumonNaibuID = New Global.System.Data.DataColumn("KariBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonNaibuID)
            Me.columnKariKamokuCode = New Global.System.Data.DataColumn("KariKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCode)
            Me.columnKariHojoCode = New Global.System.Data.DataColumn("KariHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCode)
            Me.columnKariBumonCode = New Global.System.Data.DataColumn("KariBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonCode)
            Me.columnKariInputKbn = New Global.System.Data.DataColumn("KariInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbn)
            Me.columnKariZeiritsuKbn = New Global.System.Data.DataColumn("KariZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbn)
            Me.columnKariKazeiKbn = New Global.System.Data.DataColumn("KariKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbn)
            Me.columnKariSeikyuKbn = New Global.System.Data.DataColumn("KariSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbn)
            Me.columnKariKamokuName = New Global.System.Data.DataColumn("KariKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuName)
            Me.columnKariHojoName = New Global.System.Data.DataColumn("KariHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoName)
            Me.columnKariInputKbnName = New Global.System.Data.DataColumn("KariInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnName)
            Me.columnKariZeiritsuKbnName = New Global.System.Data.DataColumn("KariZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbnName)
            Me.columnKariKazeiKbnName = New Global.System.Data.DataColumn("KariKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbnName)
            Me.columnKariSeikyuKbnCode = New Global.System.Data.DataColumn("KariSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnCode)
            Me.columnKariSeikyuKbnName = New Global.System.Data.DataColumn("KariSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnName)
            Me.columnKariShohizeiTorihikiKbn = New Global.System.Data.DataColumn("KariShohizeiTorihikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariShohizeiTorihikiKbn)
            Me.columnKariShohizeiKingaku = New Global.System.Data.DataColumn("KariShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariShohizeiKingaku)
            Me.columnKariKingaku = New Global.System.Data.DataColumn("KariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKariTekiyo = New Global.System.Data.DataColumn("KariTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTekiyo)
            Me.columnKariKakuninMarkName = New Global.System.Data.DataColumn("KariKakuninMarkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKakuninMarkName)
            Me.columnKariFusenColorKbn = New Global.System.Data.DataColumn("KariFusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariFusenColorKbn)
            Me.columnKariTokureiName = New Global.System.Data.DataColumn("KariTokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTokureiName)
            Me.columnKariIsZeigakuOverWrite = New Global.System.Data.DataColumn("KariIsZeigakuOverWrite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariIsZeigakuOverWrite)
            Me.columnKariIsZeigakuDenpyoOmit = New Global.System.Data.DataColumn("KariIsZeigakuDenpyoOmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariIsZeigakuDenpyoOmit)
            Me.columnKashiTanitsuUIKanriID = New Global.System.Data.DataColumn("KashiTanitsuUIKanriID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiTanitsuUIKanriID)
            Me.columnKashiDeleteKbn = New Global.System.Data.DataColumn("KashiDeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiDeleteKbn)
            Me.columnKashiInputSortNumber = New Global.System.Data.DataColumn("KashiInputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputSortNumber)
            Me.columnKashiKamokuNaibuID = New Global.System.Data.DataColumn("KashiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuNaibuID)
            Me.columnKashiHojoNaibuID = New Global.System.Data.DataColumn("KashiHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoNaibuID)
            Me.columnKashiBumonNaibuID = New Global.System.Data.DataColumn("KashiBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonNaibuID)
            Me.columnKashiKamokuCode = New Global.System.Data.DataColumn("KashiKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCode)
            Me.columnKashiHojoCode = New Global.System.Data.DataColumn("KashiHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCode)
            Me.columnKashiBumonCode = New Global.System.Data.DataColumn("KashiBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonCode)
            Me.columnKashiInputKbn = New Global.System.Data.DataColumn("KashiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbn)
            Me.columnKashiZeiritsuKbn = New Global.System.Data.DataColumn("KashiZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbn)
            Me.columnKashiKazeiKbn = New Global.System.Data.DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbnCode = New Global.System.Data.DataColumn("KashiSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnCode)
            Me.columnKashiSeikyuKbn = New Global.System.Data.DataColumn("KashiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbn)
            Me.columnKashiKamokuName = New Global.System.Data.DataColumn("KashiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuName)
            Me.columnKashiHojoName = New Global.System.Data.DataColumn("KashiHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoName)
            Me.columnKashiInputKbnName = New Global.System.Data.DataColumn("KashiInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnName)
            Me.columnKashiZeiritsuKbnName = New Global.System.Data.DataColumn("KashiZeiritsuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbnName)
            Me.columnKashiKazeiKbnName = New Global.System.Data.DataColumn("KashiKazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbnName)
            Me.columnKashiSeikyuKbnName = New Global.System.Data.DataColumn("KashiSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName)
            Me.columnKashiShohizeiTorihikiKbn = New Global.System.Data.DataColumn("KashiShohizeiTorihikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiShohizeiTorihikiKbn)
            Me.columnKashiShohizeiKingaku = New Global.System.Data.DataColumn("KashiShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiShohizeiKingaku)
            Me.columnKashiKingaku = New Global.System.Data.DataColumn("KashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKingaku)
            Me.columnKashiTekiyo = New Global.System.Data.DataColumn("KashiTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiTekiyo)
            Me.columnKashiKakuninMarkName = New Global.System.Data.DataColumn("KashiKakuninMarkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKakuninMarkName)
            Me.columnKashiFusenColorKbn = New Global.System.Data.DataColumn("KashiFusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiFusenColorKbn)
            Me.columnKashiTokureiName = New Global.System.Data.DataColumn("KashiTokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiTokureiName)
            Me.columnKashiIsZeigakuOverWrite = New Global.System.Data.DataColumn("KashiIsZeigakuOverWrite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiIsZeigakuOverWrite)
            Me.columnKashiIsZeigakuDenpyoOmit = New Global.System.Data.DataColumn("KashiIsZeigakuDenpyoOmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiIsZeigakuDenpyoOmit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMeisaiID}, true))
            Me.columnMeisaiID.AllowDBNull = false
            Me.columnMeisaiID.Unique = true
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiFurikaeInfoRow() As C_ZaiFurikaeInfoRow
            Return CType(Me.NewRow,C_ZaiFurikaeInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiFurikaeInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiFurikaeInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiFurikaeInfoRowChanged(Me, New C_ZaiFurikaeInfoRowChangeEvent(CType(e.Row,C_ZaiFurikaeInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiFurikaeInfoRowChanging(Me, New C_ZaiFurikaeInfoRowChangeEvent(CType(e.Row,C_ZaiFurikaeInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiFurikaeInfoRowDeleted(Me, New C_ZaiFurikaeInfoRowChangeEvent(CType(e.Row,C_ZaiFurikaeInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiFurikaeInfoRowDeleting(Me, New C_ZaiFurikaeInfoRowChangeEvent(CType(e.Row,C_ZaiFurikaeInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiFurikaeInfoRow(ByVal row As C_ZaiFurikaeInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiFurikaeInfoData = New CZaiFurikaeInfoData()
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
            attribute2.FixedValue = "C_ZaiFurikaeInfoDataTable"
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
    Partial Public Class C_ZaiFurikaeInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiFurikaeInfo As C_ZaiFurikaeInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiFurikaeInfo = CType(Me.Table,C_ZaiFurikaeInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.NMeisaiID)
            End Get
            Set(value As Integer)
                Me.NMeisaiID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuFukugoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.TanitsuFukugoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.TanitsuFukugoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuFukugoKbn As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.NTanitsuFukugoKbn)
                Catch e As InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'TanitsuFukugoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.NTanitsuFukugoKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTanitsuUIKanriID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariTanitsuUIKanriIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariTanitsuUIKanriIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTanitsuUIKanriID As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.NKariTanitsuUIKanriID)
                Catch e As InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariTanitsuUIKanriID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.NKariTanitsuUIKanriID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariDeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariDeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariDeleteKbn As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me.NKariDeleteKbn)
                Catch e As InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariDeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me.NKariDeleteKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariInputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariInputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputSortNumber As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.NKariInputSortNumber)
                Catch e As InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariInputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.NKariInputSortNumber = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuID As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.NKariKamokuNaibuID)
                Catch e As InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me.NKariKamokuNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
