Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKeieiHitsuyoUriageMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiHitsuyoUriageMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeieiHitsuyoUriageMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKibouRieki = New Global.System.Data.DataColumn("KibouRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKibouRieki)
            Me.columnYosoKoteihi = New Global.System.Data.DataColumn("YosoKoteihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosoKoteihi)
            Me.columnYosoRiekiritsu = New Global.System.Data.DataColumn("YosoRiekiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosoRiekiritsu)
            Me.columnHitsuyoUriage = New Global.System.Data.DataColumn("HitsuyoUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoUriage)
            Me.columnRiekiUriageEra1 = New Global.System.Data.DataColumn("RiekiUriageEra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra1)
            Me.columnRiekiUriageEra2 = New Global.System.Data.DataColumn("RiekiUriageEra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra2)
            Me.columnRiekiUriageEra3 = New Global.System.Data.DataColumn("RiekiUriageEra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra3)
            Me.columnRiekiUriageEra4 = New Global.System.Data.DataColumn("RiekiUriageEra4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra4)
            Me.columnRiekiUriageEra5 = New Global.System.Data.DataColumn("RiekiUriageEra5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra5)
            Me.columnRiekiUriageEra6 = New Global.System.Data.DataColumn("RiekiUriageEra6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra6)
            Me.columnRiekiUriageEra7 = New Global.System.Data.DataColumn("RiekiUriageEra7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra7)
            Me.columnRiekiUriageEra8 = New Global.System.Data.DataColumn("RiekiUriageEra8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra8)
            Me.columnRiekiUriageEra9 = New Global.System.Data.DataColumn("RiekiUriageEra9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra9)
            Me.columnRiekiUriageEra10 = New Global.System.Data.DataColumn("RiekiUriageEra10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra10)
            Me.columnRiekiUriageEra11 = New Global.System.Data.DataColumn("RiekiUriageEra11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra11)
            Me.columnRiekiUriageEra12 = New Global.System.Data.DataColumn("RiekiUriageEra12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageEra12)
            Me.columnRiekiUriageNen1 = New Global.System.Data.DataColumn("RiekiUriageNen1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen1)
            Me.columnRiekiUriageNen2 = New Global.System.Data.DataColumn("RiekiUriageNen2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen2)
            Me.columnRiekiUriageNen3 = New Global.System.Data.DataColumn("RiekiUriageNen3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen3)
            Me.columnRiekiUriageNen4 = New Global.System.Data.DataColumn("RiekiUriageNen4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen4)
            Me.columnRiekiUriageNen5 = New Global.System.Data.DataColumn("RiekiUriageNen5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen5)
            Me.columnRiekiUriageNen6 = New Global.System.Data.DataColumn("RiekiUriageNen6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen6)
            Me.columnRiekiUriageNen7 = New Global.System.Data.DataColumn("RiekiUriageNen7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen7)
            Me.columnRiekiUriageNen8 = New Global.System.Data.DataColumn("RiekiUriageNen8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen8)
            Me.columnRiekiUriageNen9 = New Global.System.Data.DataColumn("RiekiUriageNen9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen9)
            Me.columnRiekiUriageNen10 = New Global.System.Data.DataColumn("RiekiUriageNen10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen10)
            Me.columnRiekiUriageNen11 = New Global.System.Data.DataColumn("RiekiUriageNen11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen11)
            Me.columnRiekiUriageNen12 = New Global.System.Data.DataColumn("RiekiUriageNen12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageNen12)
            Me.columnRiekiUriageTsuki1 = New Global.System.Data.DataColumn("RiekiUriageTsuki1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki1)
            Me.columnRiekiUriageTsuki2 = New Global.System.Data.DataColumn("RiekiUriageTsuki2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki2)
            Me.columnRiekiUriageTsuki3 = New Global.System.Data.DataColumn("RiekiUriageTsuki3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki3)
            Me.columnRiekiUriageTsuki4 = New Global.System.Data.DataColumn("RiekiUriageTsuki4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki4)
            Me.columnRiekiUriageTsuki5 = New Global.System.Data.DataColumn("RiekiUriageTsuki5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki5)
            Me.columnRiekiUriageTsuki6 = New Global.System.Data.DataColumn("RiekiUriageTsuki6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki6)
            Me.columnRiekiUriageTsuki7 = New Global.System.Data.DataColumn("RiekiUriageTsuki7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki7)
            Me.columnRiekiUriageTsuki8 = New Global.System.Data.DataColumn("RiekiUriageTsuki8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki8)
            Me.columnRiekiUriageTsuki9 = New Global.System.Data.DataColumn("RiekiUriageTsuki9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki9)
            Me.columnRiekiUriageTsuki10 = New Global.System.Data.DataColumn("RiekiUriageTsuki10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki10)
            Me.columnRiekiUriageTsuki11 = New Global.System.Data.DataColumn("RiekiUriageTsuki11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki11)
            Me.columnRiekiUriageTsuki12 = New Global.System.Data.DataColumn("RiekiUriageTsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageTsuki12)
            Me.columnRiekiUriageKingaku1 = New Global.System.Data.DataColumn("RiekiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku1)
            Me.columnRiekiUriageKingaku2 = New Global.System.Data.DataColumn("RiekiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku2)
            Me.columnRiekiUriageKingaku3 = New Global.System.Data.DataColumn("RiekiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku3)
            Me.columnRiekiUriageKingaku4 = New Global.System.Data.DataColumn("RiekiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku4)
            Me.columnRiekiUriageKingaku5 = New Global.System.Data.DataColumn("RiekiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku5)
            Me.columnRiekiUriageKingaku6 = New Global.System.Data.DataColumn("RiekiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku6)
            Me.columnRiekiUriageKingaku7 = New Global.System.Data.DataColumn("RiekiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku7)
            Me.columnRiekiUriageKingaku8 = New Global.System.Data.DataColumn("RiekiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku8)
            Me.columnRiekiUriageKingaku9 = New Global.System.Data.DataColumn("RiekiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku9)
            Me.columnRiekiUriageKingaku10 = New Global.System.Data.DataColumn("RiekiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku10)
            Me.columnRiekiUriageKingaku11 = New Global.System.Data.DataColumn("RiekiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku11)
            Me.columnRiekiUriageKingaku12 = New Global.System.Data.DataColumn("RiekiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiUriageKingaku12)
            Me.columnRiekiMikomi = New Global.System.Data.DataColumn("RiekiMikomi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiMikomi)
            Me.columnSagaku = New Global.System.Data.DataColumn("Sagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagaku)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKeieiHitsuyoUriageMeisaiRow() As C_ZaiKeieiHitsuyoUriageMeisaiRow
            Return CType(Me.NewRow,C_ZaiKeieiHitsuyoUriageMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKeieiHitsuyoUriageMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKeieiHitsuyoUriageMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKeieiHitsuyoUriageMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiHitsuyoUriageMeisaiRowChanged(Me, New C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiHitsuyoUriageMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKeieiHitsuyoUriageMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiHitsuyoUriageMeisaiRowChanging(Me, New C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiHitsuyoUriageMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKeieiHitsuyoUriageMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiHitsuyoUriageMeisaiRowDeleted(Me, New C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiHitsuyoUriageMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKeieiHitsuyoUriageMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeieiHitsuyoUriageMeisaiRowDeleting(Me, New C_ZaiKeieiHitsuyoUriageMeisaiRowChangeEvent(CType(e.Row,C_ZaiKeieiHitsuyoUriageMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKeieiHitsuyoUriageMeisaiRow(ByVal row As C_ZaiKeieiHitsuyoUriageMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKeieiHitsuyoUriageMeisaiData = New CZaiKeieiHitsuyoUriageMeisaiData()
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
            attribute2.FixedValue = "C_ZaiKeieiHitsuyoUriageMeisaiDataTable"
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
    Partial Public Class C_ZaiKeieiHitsuyoUriageMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKeieiHitsuyoUriageMeisai As C_ZaiKeieiHitsuyoUriageMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKeieiHitsuyoUriageMeisai = CType(Me.Table,C_ZaiKeieiHitsuyoUriageMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKibouRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.KibouRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.KibouRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KibouRieki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.KibouRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'KibouRieki' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.KibouRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoKoteihi() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoKoteihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoKoteihiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoKoteihi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoKoteihiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'YosoKoteihi' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoKoteihiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoRiekiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoRiekiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoRiekiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoRiekiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoRiekiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'YosoRiekiritsu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.YosoRiekiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHitsuyoUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.HitsuyoUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.HitsuyoUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HitsuyoUriage() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.HitsuyoUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'HitsuyoUriage' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.HitsuyoUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra1' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra2' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
