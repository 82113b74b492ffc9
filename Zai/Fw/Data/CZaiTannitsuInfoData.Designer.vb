Partial Public Class CZaiTannitsuInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiTannitsuInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiTannitsuInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTanitsuUIKanriID = New Global.System.Data.DataColumn("TanitsuUIKanriID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuUIKanriID)
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnDenpyoKanriNumber = New Global.System.Data.DataColumn("DenpyoKanriNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoKanriNumber)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnDeleteKbn = New Global.System.Data.DataColumn("DeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbn)
            Me.columnDeleteKbnName = New Global.System.Data.DataColumn("DeleteKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbnName)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnKessanKbnName = New Global.System.Data.DataColumn("KessanKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbnName)
            Me.columnNaibuTorihikiKbn = New Global.System.Data.DataColumn("NaibuTorihikiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuTorihikiKbn)
            Me.columnInputSortNumber = New Global.System.Data.DataColumn("InputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputSortNumber)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnDenpyoYear = New Global.System.Data.DataColumn("DenpyoYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoYear)
            Me.columnDenpyoMonth = New Global.System.Data.DataColumn("DenpyoMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoMonth)
            Me.columnDenpyoDay = New Global.System.Data.DataColumn("DenpyoDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDay)
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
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
            Me.columnKariHasseigaku = New Global.System.Data.DataColumn("KariHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHasseigaku)
            Me.columnKariKariUkeShohizei = New Global.System.Data.DataColumn("KariKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariUkeShohizei)
            Me.columnKariKariBaraiShohizei = New Global.System.Data.DataColumn("KariKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariBaraiShohizei)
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
            Me.columnKashiSeikyuKbnCode = New Global.System.Data.DataColumn("KashiSeikyuKbnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnCode)
            Me.columnKashiSeikyuKbnName = New Global.System.Data.DataColumn("KashiSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName)
            Me.columnKashiHasseigaku = New Global.System.Data.DataColumn("KashiHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHasseigaku)
            Me.columnKashiKariUkeShohizei = New Global.System.Data.DataColumn("KashiKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariUkeShohizei)
            Me.columnKashiKariBaraiShohizei = New Global.System.Data.DataColumn("KashiKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariBaraiShohizei)
            Me.columnShohizeiTorihikiKbn = New Global.System.Data.DataColumn("ShohizeiTorihikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiTorihikiKbn)
            Me.columnShohizeiKingaku = New Global.System.Data.DataColumn("ShohizeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiKingaku)
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnKakuninMarkNaibuID = New Global.System.Data.DataColumn("KakuninMarkNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkNaibuID)
            Me.columnKakuninMarkName = New Global.System.Data.DataColumn("KakuninMarkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkName)
            Me.columnActionKbn = New Global.System.Data.DataColumn("ActionKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            Me.columnFusenDeleteKbn = New Global.System.Data.DataColumn("FusenDeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenDeleteKbn)
            Me.columnFusenTitle = New Global.System.Data.DataColumn("FusenTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenTitle)
            Me.columnFusenText = New Global.System.Data.DataColumn("FusenText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenText)
            Me.columnFusenColorKbn = New Global.System.Data.DataColumn("FusenColorKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbn)
            Me.columnInputStyleKbn = New Global.System.Data.DataColumn("InputStyleKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputStyleKbn)
            Me.columnModeKbn = New Global.System.Data.DataColumn("ModeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeKbn)
            Me.columnSakuseiKbn = New Global.System.Data.DataColumn("SakuseiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakuseiKbn)
            Me.columnKoshinKbn = New Global.System.Data.DataColumn("KoshinKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoshinKbn)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.columnIsZeigakuOverWrite = New Global.System.Data.DataColumn("IsZeigakuOverWrite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuOverWrite)
            Me.columnIsZeigakuDenpyoOmit = New Global.System.Data.DataColumn("IsZeigakuDenpyoOmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuDenpyoOmit)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTanitsuUIKanriID}, true))
            Me.columnTanitsuUIKanriID.AllowDBNull = false
            Me.columnTanitsuUIKanriID.Unique = true
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiTannitsuInfoRow() As C_ZaiTannitsuInfoRow
            Return CType(MyBase.NewRow,C_ZaiTannitsuInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiTannitsuInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiTannitsuInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiTannitsuInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTannitsuInfoRowChanged(Me, New C_ZaiTannitsuInfoRowChangeEvent(CType(e.Row,C_ZaiTannitsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiTannitsuInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTannitsuInfoRowChanging(Me, New C_ZaiTannitsuInfoRowChangeEvent(CType(e.Row,C_ZaiTannitsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiTannitsuInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTannitsuInfoRowDeleted(Me, New C_ZaiTannitsuInfoRowChangeEvent(CType(e.Row,C_ZaiTannitsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiTannitsuInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTannitsuInfoRowDeleting(Me, New C_ZaiTannitsuInfoRowChangeEvent(CType(e.Row,C_ZaiTannitsuInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiTannitsuInfoRow(ByVal row As C_ZaiTannitsuInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiTannitsuInfoData = New CZaiTannitsuInfoData()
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
            attribute2.FixedValue = "C_ZaiTannitsuInfoDataTable"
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
    Partial Public Class C_ZaiTannitsuInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiTannitsuInfo As C_ZaiTannitsuInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiTannitsuInfo = CType(Me.Table,C_ZaiTannitsuInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuUIKanriID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.TanitsuUIKanriIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TanitsuUIKanriIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuUIKanriID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.TanitsuUIKanriIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TanitsuUIKanriIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoKanriNumber() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.DenpyoKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoKanriNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.DenpyoKanriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DenpyoKanriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
