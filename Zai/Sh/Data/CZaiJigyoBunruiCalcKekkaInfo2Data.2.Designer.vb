Partial Public Class CZaiJigyoBunruiCalcKekkaInfo2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnKazeiUriage1 = New Global.System.Data.DataColumn("KazeiUriage1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage1)
            Me.columnKazeiUriage2 = New Global.System.Data.DataColumn("KazeiUriage2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage2)
            Me.columnKazeiUriage3 = New Global.System.Data.DataColumn("KazeiUriage3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage3)
            Me.columnKazeiUriage4 = New Global.System.Data.DataColumn("KazeiUriage4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage4)
            Me.columnKazeiUriage5 = New Global.System.Data.DataColumn("KazeiUriage5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage5)
            Me.columnKazeiUriage6 = New Global.System.Data.DataColumn("KazeiUriage6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage6)
            Me.columnGokeiKazeiUriage = New Global.System.Data.DataColumn("GokeiKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiKazeiUriage)
            Me.columnSonotaKazeiUriage = New Global.System.Data.DataColumn("SonotaKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaKazeiUriage)
            Me.columnShohizei1 = New Global.System.Data.DataColumn("Shohizei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1)
            Me.columnShohizei2 = New Global.System.Data.DataColumn("Shohizei2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2)
            Me.columnShohizei3 = New Global.System.Data.DataColumn("Shohizei3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3)
            Me.columnShohizei4 = New Global.System.Data.DataColumn("Shohizei4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4)
            Me.columnShohizei5 = New Global.System.Data.DataColumn("Shohizei5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5)
            Me.columnShohizei6 = New Global.System.Data.DataColumn("Shohizei6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6)
            Me.columnGokeiShouhizei = New Global.System.Data.DataColumn("GokeiShouhizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiShouhizei)
            Me.columnSonotaShohizei = New Global.System.Data.DataColumn("SonotaShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonotaShohizei)
            Me.columnUriageRate1 = New Global.System.Data.DataColumn("UriageRate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate1)
            Me.columnUriageRate2 = New Global.System.Data.DataColumn("UriageRate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate2)
            Me.columnUriageRate3 = New Global.System.Data.DataColumn("UriageRate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate3)
            Me.columnUriageRate4 = New Global.System.Data.DataColumn("UriageRate4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate4)
            Me.columnUriageRate5 = New Global.System.Data.DataColumn("UriageRate5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate5)
            Me.columnUriageRate6 = New Global.System.Data.DataColumn("UriageRate6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageRate6)
            Me.columnGokeiUriageRate = New Global.System.Data.DataColumn("GokeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiUriageRate)
            Me.columnKazeiHyojunShohizei = New Global.System.Data.DataColumn("KazeiHyojunShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojunShohizei)
            Me.columnKasidaoreKaishuShohizei = New Global.System.Data.DataColumn("KasidaoreKaishuShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasidaoreKaishuShohizei)
            Me.columnUriageTaikaHenkan = New Global.System.Data.DataColumn("UriageTaikaHenkan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageTaikaHenkan)
            Me.columnKojoTaishouShiireZeigakuShohizei = New Global.System.Data.DataColumn("KojoTaishouShiireZeigakuShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishouShiireZeigakuShohizei)
            Me.columnGensokuKeisanZeigaku = New Global.System.Data.DataColumn("GensokuKeisanZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensokuKeisanZeigaku)
            Me.columnTekiyoMinashiShiireRate = New Global.System.Data.DataColumn("TekiyoMinashiShiireRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMinashiShiireRate)
            Me.columnSanshutsu21 = New Global.System.Data.DataColumn("Sanshutsu21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu21)
            Me.columnSanshutsu22 = New Global.System.Data.DataColumn("Sanshutsu22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu22)
            Me.columnSanshutsu23 = New Global.System.Data.DataColumn("Sanshutsu23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu23)
            Me.columnSanshutsu24 = New Global.System.Data.DataColumn("Sanshutsu24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu24)
            Me.columnSanshutsu25 = New Global.System.Data.DataColumn("Sanshutsu25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu25)
            Me.columnSanshutsu26 = New Global.System.Data.DataColumn("Sanshutsu26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu26)
            Me.columnSanshutsu27 = New Global.System.Data.DataColumn("Sanshutsu27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu27)
            Me.columnSanshutsu28 = New Global.System.Data.DataColumn("Sanshutsu28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu28)
            Me.columnSanshutsu29 = New Global.System.Data.DataColumn("Sanshutsu29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu29)
            Me.columnSanshutsu30 = New Global.System.Data.DataColumn("Sanshutsu30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu30)
            Me.columnSanshutsu31 = New Global.System.Data.DataColumn("Sanshutsu31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu31)
            Me.columnSanshutsu32 = New Global.System.Data.DataColumn("Sanshutsu32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu32)
            Me.columnSanshutsu33 = New Global.System.Data.DataColumn("Sanshutsu33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu33)
            Me.columnSanshutsu34 = New Global.System.Data.DataColumn("Sanshutsu34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu34)
            Me.columnSanshutsu35 = New Global.System.Data.DataColumn("Sanshutsu35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu35)
            Me.columnSanshutsu36 = New Global.System.Data.DataColumn("Sanshutsu36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsu36)
            Me.columnJigyo1 = New Global.System.Data.DataColumn("Jigyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyo1)
            Me.columnJigyo2 = New Global.System.Data.DataColumn("Jigyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyo2)
            Me.columnKojoShohizei = New Global.System.Data.DataColumn("KojoShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShohizei)
            Me.columnTekiyoKojoTaishoShiireZeigakuKbn = New Global.System.Data.DataColumn("TekiyoKojoTaishoShiireZeigakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKojoTaishoShiireZeigakuKbn)
            Me.columnTekiyoKojoTaishoShiireZeigaku = New Global.System.Data.DataColumn("TekiyoKojoTaishoShiireZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKojoTaishoShiireZeigaku)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnZeiritsuKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnZeiritsuKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiJigyoBunruiCalcKekkaInfo2Row() As C_ZaiJigyoBunruiCalcKekkaInfo2Row
            Return CType(Me.NewRow,C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiJigyoBunruiCalcKekkaInfo2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfo2RowChanged(Me, New C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfo2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfo2RowChanging(Me, New C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfo2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfo2RowDeleted(Me, New C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfo2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiJigyoBunruiCalcKekkaInfo2RowDeleting(Me, New C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEvent(CType(e.Row,C_ZaiJigyoBunruiCalcKekkaInfo2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiJigyoBunruiCalcKekkaInfo2Row(ByVal row As C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiJigyoBunruiCalcKekkaInfo2Data = New CZaiJigyoBunruiCalcKekkaInfo2Data()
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
            attribute2.FixedValue = "C_ZaiJigyoBunruiCalcKekkaInfo2DataTable"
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
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiJigyoBunruiCalcKekkaInfo2 As C_ZaiJigyoBunruiCalcKekkaInfo2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2 = CType(Me.Table,C_ZaiJigyoBunruiCalcKekkaInfo2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.ZeiritsuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiUriage1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiUriage2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiUriage3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiUriage4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
