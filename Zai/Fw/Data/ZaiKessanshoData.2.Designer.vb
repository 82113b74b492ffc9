Partial Public Class ZaiKessanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKessanshoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKessanshoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnHyodaiKessan = New Global.System.Data.DataColumn("HyodaiKessan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiKessan)
            Me.columnHyodaiChukan = New Global.System.Data.DataColumn("HyodaiChukan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiChukan)
            Me.columnHyodaiShihanki1 = New Global.System.Data.DataColumn("HyodaiShihanki1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiShihanki1)
            Me.columnHyodaiShihanki2 = New Global.System.Data.DataColumn("HyodaiShihanki2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiShihanki2)
            Me.columnHyodaiShihanki3 = New Global.System.Data.DataColumn("HyodaiShihanki3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiShihanki3)
            Me.columnHyodaiShihanki4 = New Global.System.Data.DataColumn("HyodaiShihanki4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiShihanki4)
            Me.columnHyoshiKisuKbn = New Global.System.Data.DataColumn("HyoshiKisuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshiKisuKbn)
            Me.columnHyoshiKisu = New Global.System.Data.DataColumn("HyoshiKisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshiKisu)
            Me.columnHyoshikomonsakiNameKbn = New Global.System.Data.DataColumn("HyoshikomonsakiNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshikomonsakiNameKbn)
            Me.columnHyoshikomonsakiName = New Global.System.Data.DataColumn("HyoshikomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshikomonsakiName)
            Me.columnHyoshiAddressKbn = New Global.System.Data.DataColumn("HyoshiAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshiAddressKbn)
            Me.columnHyoshiAddress1 = New Global.System.Data.DataColumn("HyoshiAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshiAddress1)
            Me.columnHyoshiAddress2 = New Global.System.Data.DataColumn("HyoshiAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshiAddress2)
            Me.columnYakuinText1 = New Global.System.Data.DataColumn("YakuinText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinText1)
            Me.columnYakuinText2 = New Global.System.Data.DataColumn("YakuinText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinText2)
            Me.columnYakuinText3 = New Global.System.Data.DataColumn("YakuinText3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinText3)
            Me.columnGengoKbn1 = New Global.System.Data.DataColumn("GengoKbn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGengoKbn1)
            Me.columnYakuinKessanYear1 = New Global.System.Data.DataColumn("YakuinKessanYear1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKessanYear1)
            Me.columnYakuinKessanMonth1 = New Global.System.Data.DataColumn("YakuinKessanMonth1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKessanMonth1)
            Me.columnYakuinKessanDay1 = New Global.System.Data.DataColumn("YakuinKessanDay1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKessanDay1)
            Me.columnYakuinkomonsakiNameKbn = New Global.System.Data.DataColumn("YakuinkomonsakiNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinkomonsakiNameKbn)
            Me.columnYakuinkomonsakiName = New Global.System.Data.DataColumn("YakuinkomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinkomonsakiName)
            Me.columnGengoKbn2 = New Global.System.Data.DataColumn("GengoKbn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGengoKbn2)
            Me.columnYakuinKessanYear2 = New Global.System.Data.DataColumn("YakuinKessanYear2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKessanYear2)
            Me.columnYakuinKessanMonth2 = New Global.System.Data.DataColumn("YakuinKessanMonth2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKessanMonth2)
            Me.columnYakuinKessanDay2 = New Global.System.Data.DataColumn("YakuinKessanDay2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKessanDay2)
            Me.columnKabunushiShihontoHendoKeisanshoTitle = New Global.System.Data.DataColumn("KabunushiShihontoHendoKeisanshoTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKabunushiShihontoHendoKeisanshoTitle)
            Me.columnKabunushiShihonInyoKaijoKbn = New Global.System.Data.DataColumn("KabunushiShihonInyoKaijoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKabunushiShihonInyoKaijoKbn)
            Me.columnKabunushiShihonRowName1 = New Global.System.Data.DataColumn("KabunushiShihonRowName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKabunushiShihonRowName1)
            Me.columnKabunushiShihonRowName2 = New Global.System.Data.DataColumn("KabunushiShihonRowName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKabunushiShihonRowName2)
            Me.columnKyakuchuKanjoName1 = New Global.System.Data.DataColumn("KyakuchuKanjoName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoName1)
            Me.columnKyakuchuKanjoKingaku1Kbn = New Global.System.Data.DataColumn("KyakuchuKanjoKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoKingaku1Kbn)
            Me.columnKyakuchuKanjoKingaku1 = New Global.System.Data.DataColumn("KyakuchuKanjoKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoKingaku1)
            Me.columnKyakuchuKanjoName2 = New Global.System.Data.DataColumn("KyakuchuKanjoName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoName2)
            Me.columnKyakuchuKanjoKingaku2Kbn = New Global.System.Data.DataColumn("KyakuchuKanjoKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoKingaku2Kbn)
            Me.columnKyakuchuKanjoKingaku2 = New Global.System.Data.DataColumn("KyakuchuKanjoKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoKingaku2)
            Me.columnKyakuchuKanjoName3 = New Global.System.Data.DataColumn("KyakuchuKanjoName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoName3)
            Me.columnKyakuchuKanjoKingaku3 = New Global.System.Data.DataColumn("KyakuchuKanjoKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoKingaku3)
            Me.columnKyakuchuKanjoName4 = New Global.System.Data.DataColumn("KyakuchuKanjoName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoName4)
            Me.columnKyakuchuKanjoKingaku4 = New Global.System.Data.DataColumn("KyakuchuKanjoKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoKingaku4)
            Me.columnKyakuchuChui1 = New Global.System.Data.DataColumn("KyakuchuChui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuChui1)
            Me.columnKyakuchuChui2 = New Global.System.Data.DataColumn("KyakuchuChui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuChui2)
            Me.columnKyakuchuChui3 = New Global.System.Data.DataColumn("KyakuchuChui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuChui3)
            Me.columnKyakuchuPLChui = New Global.System.Data.DataColumn("KyakuchuPLChui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuPLChui)
            Me.columnHyodaiHikakuKessan = New Global.System.Data.DataColumn("HyodaiHikakuKessan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiHikakuKessan)
            Me.columnHyodaiHikakuChukan = New Global.System.Data.DataColumn("HyodaiHikakuChukan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiHikakuChukan)
            Me.columnHyodaiHikakuShihanki1 = New Global.System.Data.DataColumn("HyodaiHikakuShihanki1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiHikakuShihanki1)
            Me.columnHyodaiHikakuShihanki2 = New Global.System.Data.DataColumn("HyodaiHikakuShihanki2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiHikakuShihanki2)
            Me.columnHyodaiHikakuShihanki3 = New Global.System.Data.DataColumn("HyodaiHikakuShihanki3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiHikakuShihanki3)
            Me.columnHyodaiHikakuShihanki4 = New Global.System.Data.DataColumn("HyodaiHikakuShihanki4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyodaiHikakuShihanki4)
            Me.columnKyakuchuKanjoZenkiKingaku1Kbn = New Global.System.Data.DataColumn("KyakuchuKanjoZenkiKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoZenkiKingaku1Kbn)
            Me.columnKyakuchuKanjoZenkiKingaku1 = New Global.System.Data.DataColumn("KyakuchuKanjoZenkiKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoZenkiKingaku1)
            Me.columnKyakuchuKanjoZenkiKingaku2Kbn = New Global.System.Data.DataColumn("KyakuchuKanjoZenkiKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoZenkiKingaku2Kbn)
            Me.columnKyakuchuKanjoZenkiKingaku2 = New Global.System.Data.DataColumn("KyakuchuKanjoZenkiKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoZenkiKingaku2)
            Me.columnKyakuchuKanjoZenkiKingaku3 = New Global.System.Data.DataColumn("KyakuchuKanjoZenkiKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoZenkiKingaku3)
            Me.columnKyakuchuKanjoZenkiKingaku4 = New Global.System.Data.DataColumn("KyakuchuKanjoZenkiKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyakuchuKanjoZenkiKingaku4)
            Me.columnRiekiTitleKbn = New Global.System.Data.DataColumn("RiekiTitleKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTitleKbn)
            Me.columnRiekiTitle = New Global.System.Data.DataColumn("RiekiTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTitle)
            Me.columnHikakuRiekiTitleKbn = New Global.System.Data.DataColumn("HikakuRiekiTitleKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuRiekiTitleKbn)
            Me.columnHikakuRiekiTitle = New Global.System.Data.DataColumn("HikakuRiekiTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuRiekiTitle)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnFromOutputTsukisu = New Global.System.Data.DataColumn("FromOutputTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromOutputTsukisu)
            Me.columnToOutputTsukisu = New Global.System.Data.DataColumn("ToOutputTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToOutputTsukisu)
            Me.columnQuarterKbn = New Global.System.Data.DataColumn("QuarterKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarterKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnIsBillNotOffset = New Global.System.Data.DataColumn("IsBillNotOffset", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBillNotOffset)
            Me.columnIsDeferredAssetsNotOffset = New Global.System.Data.DataColumn("IsDeferredAssetsNotOffset", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeferredAssetsNotOffset)
            Me.columnHyoshiKisuOutputKbn = New Global.System.Data.DataColumn("HyoshiKisuOutputKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoshiKisuOutputKbn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiKessanshoRow() As M_ZaiKessanshoRow
            Return CType(Me.NewRow,M_ZaiKessanshoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiKessanshoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiKessanshoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_ZaiKessanshoRowChanged(Me, New M_ZaiKessanshoRowChangeEvent(CType(e.Row,M_ZaiKessanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_ZaiKessanshoRowChanging(Me, New M_ZaiKessanshoRowChangeEvent(CType(e.Row,M_ZaiKessanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_ZaiKessanshoRowDeleted(Me, New M_ZaiKessanshoRowChangeEvent(CType(e.Row,M_ZaiKessanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_ZaiKessanshoRowDeleting(Me, New M_ZaiKessanshoRowChangeEvent(CType(e.Row,M_ZaiKessanshoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiKessanshoRow(ByVal row As M_ZaiKessanshoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiKessanshoData = New ZaiKessanshoData()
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
            attribute2.FixedValue = "M_ZaiKessanshoDataTable"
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
    Partial Public Class M_ZaiKessanshoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiKessansho As M_ZaiKessanshoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiKessansho = CType(Me.Table,M_ZaiKessanshoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKessansho.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiKessan() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiKessanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiKessanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiKessan() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiKessanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiKessan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiKessanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiChukan() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiChukanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiChukanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiChukan() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiChukanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiChukan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiChukanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiShihanki1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiShihanki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiShihanki1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiShihanki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiShihanki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
