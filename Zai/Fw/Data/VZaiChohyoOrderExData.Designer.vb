Option Strict Off
Option Explicit On

Partial Public Class VZaiChohyoOrderExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiChohyoOrderExDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiChohyoOrderExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnChohyoNumber = New Global.System.Data.DataColumn("ChohyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNumber)
            Me.columnHyoKbn = New Global.System.Data.DataColumn("HyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnUchiwakeNumber = New Global.System.Data.DataColumn("UchiwakeNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUchiwakeNumber)
            Me.columnNameKbn = New Global.System.Data.DataColumn("NameKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameKbn)
            Me.columnShiteiNameH = New Global.System.Data.DataColumn("ShiteiNameH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiNameH)
            Me.columnShiteiHyojiNameH = New Global.System.Data.DataColumn("ShiteiHyojiNameH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameH)
            Me.columnShiteiNameP = New Global.System.Data.DataColumn("ShiteiNameP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiNameP)
            Me.columnShiteiHyojiNameP = New Global.System.Data.DataColumn("ShiteiHyojiNameP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameP)
            Me.columnShiteiNameM = New Global.System.Data.DataColumn("ShiteiNameM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiNameM)
            Me.columnShiteiHyojiNameM = New Global.System.Data.DataColumn("ShiteiHyojiNameM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiHyojiNameM)
            Me.columnSeifuKbn = New Global.System.Data.DataColumn("SeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeifuKbn)
            Me.columnNameKakkoKbn = New Global.System.Data.DataColumn("NameKakkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameKakkoKbn)
            Me.columnKingakuKakkoKbn = New Global.System.Data.DataColumn("KingakuKakkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuKakkoKbn)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
            Me.columnHasseiHyogenKbn = New Global.System.Data.DataColumn("HasseiHyogenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiHyogenKbn)
            Me.columnZeroOutputKbn = New Global.System.Data.DataColumn("ZeroOutputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeroOutputKbn)
            Me.columnCodeOutputKbn = New Global.System.Data.DataColumn("CodeOutputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeOutputKbn)
            Me.columnKingakuOutputKbn = New Global.System.Data.DataColumn("KingakuOutputKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuOutputKbn)
            Me.columnHaichiKbn = New Global.System.Data.DataColumn("HaichiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaichiKbn)
            Me.columnTokushuLineKbn = New Global.System.Data.DataColumn("TokushuLineKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokushuLineKbn)
            Me.columnTitleNumberingKbn = New Global.System.Data.DataColumn("TitleNumberingKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleNumberingKbn)
            Me.columnNameOutPutPos = New Global.System.Data.DataColumn("NameOutPutPos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOutPutPos)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnInyoKamokuKbn = New Global.System.Data.DataColumn("InyoKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKamokuKbn)
            Me.columnInyoKamokuNaibuID = New Global.System.Data.DataColumn("InyoKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKamokuNaibuID)
            Me.columnUchiwakeHyodai = New Global.System.Data.DataColumn("UchiwakeHyodai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUchiwakeHyodai)
            Me.columnOutputKbn = New Global.System.Data.DataColumn("OutputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputKbn)
            Me.columnKamokuShiyoKbn = New Global.System.Data.DataColumn("KamokuShiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuShiyoKbn)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New Global.System.Data.DataColumn("KamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKamokuHyojiName = New Global.System.Data.DataColumn("KamokuHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnKamokuFurigana = New Global.System.Data.DataColumn("KamokuFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuFurigana)
            Me.columnKamokuKubunHenkoKbn = New Global.System.Data.DataColumn("KamokuKubunHenkoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKubunHenkoKbn)
            Me.columnKamokuYosoKbn = New Global.System.Data.DataColumn("KamokuYosoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuYosoKbn)
            Me.columnKamokuKariKashiKbn = New Global.System.Data.DataColumn("KamokuKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKariKashiKbn)
            Me.columnKamokuBSPLKbn = New Global.System.Data.DataColumn("KamokuBSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuBSPLKbn)
            Me.columnKamokuTotalHyoKbn = New Global.System.Data.DataColumn("KamokuTotalHyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalHyoKbn)
            Me.columnKamokuTotalGyoKbn = New Global.System.Data.DataColumn("KamokuTotalGyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalGyoKbn)
            Me.columnKamokuTotalLevelKbn = New Global.System.Data.DataColumn("KamokuTotalLevelKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalLevelKbn)
            Me.columnKamokuTotalSeifuKbn = New Global.System.Data.DataColumn("KamokuTotalSeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalSeifuKbn)
            Me.columnKamokuShukeisakiNaibuID = New Global.System.Data.DataColumn("KamokuShukeisakiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuShukeisakiNaibuID)
            Me.columnKamokuBumonShiyoKbn = New Global.System.Data.DataColumn("KamokuBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuBumonShiyoKbn)
            Me.columnKamokuProjectShiyoKbn = New Global.System.Data.DataColumn("KamokuProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuProjectShiyoKbn)
            Me.columnKamokuKazeiKbn = New Global.System.Data.DataColumn("KamokuKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKazeiKbn)
            Me.columnKamokuZeirituKbn = New Global.System.Data.DataColumn("KamokuZeirituKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuZeirituKbn)
            Me.columnKamokuZeiritsuHenkoKbn = New Global.System.Data.DataColumn("KamokuZeiritsuHenkoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuZeiritsuHenkoKbn)
            Me.columnKamokuInputKbn = New Global.System.Data.DataColumn("KamokuInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuInputKbn)
            Me.columnKamokuSeikyuKbn = New Global.System.Data.DataColumn("KamokuSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuSeikyuKbn)
            Me.columnKamokuGokeiTenkiKbn = New Global.System.Data.DataColumn("KamokuGokeiTenkiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuGokeiTenkiKbn)
            Me.columnKamokuHojoShiyoKbn = New Global.System.Data.DataColumn("KamokuHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHojoShiyoKbn)
            Me.columnKamokuSpaceHojoShiyoKbn = New Global.System.Data.DataColumn("KamokuSpaceHojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuSpaceHojoShiyoKbn)
            Me.columnKamokuHojoNameTenkiKbn = New Global.System.Data.DataColumn("KamokuHojoNameTenkiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHojoNameTenkiKbn)
            Me.columnKamokuGuideDispKbn = New Global.System.Data.DataColumn("KamokuGuideDispKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuGuideDispKbn)
            Me.columnKamokuShuyoChangeKbn = New Global.System.Data.DataColumn("KamokuShuyoChangeKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuShuyoChangeKbn)
            Me.columnGokeiShiyoKbn = New Global.System.Data.DataColumn("GokeiShiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiShiyoKbn)
            Me.columnGokeiCode = New Global.System.Data.DataColumn("GokeiCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCode)
            Me.columnGokeiCodeChar = New Global.System.Data.DataColumn("GokeiCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCodeChar)
            Me.columnGokeiName = New Global.System.Data.DataColumn("GokeiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiName)
            Me.columnGokeiHyojiName = New Global.System.Data.DataColumn("GokeiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyojiName)
            Me.columnGokeiYosoKbn = New Global.System.Data.DataColumn("GokeiYosoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiYosoKbn)
            Me.columnGokeiKariKashiKbn = New Global.System.Data.DataColumn("GokeiKariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiKariKashiKbn)
            Me.columnGokeiBSPLKbn = New Global.System.Data.DataColumn("GokeiBSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiBSPLKbn)
            Me.columnGokeiHyoKbn = New Global.System.Data.DataColumn("GokeiHyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyoKbn)
            Me.columnGokeiGyoKbn = New Global.System.Data.DataColumn("GokeiGyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiGyoKbn)
            Me.columnGokeiLevelKbn = New Global.System.Data.DataColumn("GokeiLevelKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiLevelKbn)
            Me.columnGokeiSeifuKbn = New Global.System.Data.DataColumn("GokeiSeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiSeifuKbn)
            Me.columnGokeiShukeisakiNaibuID = New Global.System.Data.DataColumn("GokeiShukeisakiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiShukeisakiNaibuID)
            Me.columnGokeiBumonShiyoKbn = New Global.System.Data.DataColumn("GokeiBumonShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiBumonShiyoKbn)
            Me.columnGokeiProjectShiyoKbn = New Global.System.Data.DataColumn("GokeiProjectShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiProjectShiyoKbn)
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnChohyoNumber.AllowDBNull = false
            Me.columnHyoKbn.AllowDBNull = false
            Me.columnGyoRenban.AllowDBNull = false
            Me.columnInyoKamokuKbn.AllowDBNull = false
            Me.columnInyoKamokuNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewV_ZaiChohyoOrderExRow() As V_ZaiChohyoOrderExRow
            Return CType(Me.NewRow,V_ZaiChohyoOrderExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_ZaiChohyoOrderExRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_ZaiChohyoOrderExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_ZaiChohyoOrderExRowChangedEvent) Is Nothing) Then
                RaiseEvent V_ZaiChohyoOrderExRowChanged(Me, New V_ZaiChohyoOrderExRowChangeEvent(CType(e.Row,V_ZaiChohyoOrderExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_ZaiChohyoOrderExRowChangingEvent) Is Nothing) Then
                RaiseEvent V_ZaiChohyoOrderExRowChanging(Me, New V_ZaiChohyoOrderExRowChangeEvent(CType(e.Row,V_ZaiChohyoOrderExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_ZaiChohyoOrderExRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_ZaiChohyoOrderExRowDeleted(Me, New V_ZaiChohyoOrderExRowChangeEvent(CType(e.Row,V_ZaiChohyoOrderExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_ZaiChohyoOrderExRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_ZaiChohyoOrderExRowDeleting(Me, New V_ZaiChohyoOrderExRowChangeEvent(CType(e.Row,V_ZaiChohyoOrderExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveV_ZaiChohyoOrderExRow(ByVal row As V_ZaiChohyoOrderExRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VZaiChohyoOrderExData = New VZaiChohyoOrderExData()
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
            attribute2.FixedValue = "V_ZaiChohyoOrderExDataTable"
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
    Partial Public Class V_ZaiChohyoOrderExRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZaiChohyoOrderEx As V_ZaiChohyoOrderExDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_ZaiChohyoOrderEx = CType(Me.Table,V_ZaiChohyoOrderExDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNumber() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ChohyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ChohyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNumber() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.ChohyoNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ChohyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.HyoKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.GyoRenbanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUchiwakeNumber() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UchiwakeNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'UchiwakeNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeNumberColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
