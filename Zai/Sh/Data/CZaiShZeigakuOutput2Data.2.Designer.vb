Partial Public Class CZaiShZeigakuOutput2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            Me.columnKazeiKbnName = New Global.System.Data.DataColumn("KazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbnName)
            Me.columnFromKazeiKikanEra = New Global.System.Data.DataColumn("FromKazeiKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanEra)
            Me.columnFromKazeiKikanYY = New Global.System.Data.DataColumn("FromKazeiKikanYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanYY)
            Me.columnFromKazeiKikanMM = New Global.System.Data.DataColumn("FromKazeiKikanMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanMM)
            Me.columnFromKazeiKikanDD = New Global.System.Data.DataColumn("FromKazeiKikanDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanDD)
            Me.columnToKazeiKikanEra = New Global.System.Data.DataColumn("ToKazeiKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanEra)
            Me.columnToKazeiKikanYY = New Global.System.Data.DataColumn("ToKazeiKikanYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanYY)
            Me.columnToKazeiKikanMM = New Global.System.Data.DataColumn("ToKazeiKikanMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanMM)
            Me.columnToKazeiKikanDD = New Global.System.Data.DataColumn("ToKazeiKikanDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanDD)
            Me.columnJigyoName1 = New Global.System.Data.DataColumn("JigyoName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName1)
            Me.columnJigyoName2 = New Global.System.Data.DataColumn("JigyoName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName2)
            Me.columnJigyoName3 = New Global.System.Data.DataColumn("JigyoName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName3)
            Me.columnJigyoName4 = New Global.System.Data.DataColumn("JigyoName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName4)
            Me.columnJigyoName5 = New Global.System.Data.DataColumn("JigyoName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName5)
            Me.columnJigyoName6 = New Global.System.Data.DataColumn("JigyoName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName6)
            Me.columnUriageGokeiA = New Global.System.Data.DataColumn("UriageGokeiA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiA)
            Me.columnUriageGokeiB = New Global.System.Data.DataColumn("UriageGokeiB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiB)
            Me.columnUriageGokeiC = New Global.System.Data.DataColumn("UriageGokeiC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiC)
            Me.columnUriageGokeiD = New Global.System.Data.DataColumn("UriageGokeiD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiD)
            Me.columnUriage1A = New Global.System.Data.DataColumn("Uriage1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1A)
            Me.columnUriage1B = New Global.System.Data.DataColumn("Uriage1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1B)
            Me.columnUriage1C = New Global.System.Data.DataColumn("Uriage1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1C)
            Me.columnUriage1D = New Global.System.Data.DataColumn("Uriage1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1D)
            Me.columnUriWariai1 = New Global.System.Data.DataColumn("UriWariai1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai1)
            Me.columnUriage2A = New Global.System.Data.DataColumn("Uriage2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2A)
            Me.columnUriage2B = New Global.System.Data.DataColumn("Uriage2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2B)
            Me.columnUriage2C = New Global.System.Data.DataColumn("Uriage2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2C)
            Me.columnUriage2D = New Global.System.Data.DataColumn("Uriage2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2D)
            Me.columnUriWariai2 = New Global.System.Data.DataColumn("UriWariai2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai2)
            Me.columnUriage3A = New Global.System.Data.DataColumn("Uriage3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3A)
            Me.columnUriage3B = New Global.System.Data.DataColumn("Uriage3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3B)
            Me.columnUriage3C = New Global.System.Data.DataColumn("Uriage3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3C)
            Me.columnUriage3D = New Global.System.Data.DataColumn("Uriage3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3D)
            Me.columnUriWariai3 = New Global.System.Data.DataColumn("UriWariai3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai3)
            Me.columnUriage4A = New Global.System.Data.DataColumn("Uriage4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4A)
            Me.columnUriage4B = New Global.System.Data.DataColumn("Uriage4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4B)
            Me.columnUriage4C = New Global.System.Data.DataColumn("Uriage4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4C)
            Me.columnUriage4D = New Global.System.Data.DataColumn("Uriage4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4D)
            Me.columnUriWariai4 = New Global.System.Data.DataColumn("UriWariai4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai4)
            Me.columnUriage5A = New Global.System.Data.DataColumn("Uriage5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5A)
            Me.columnUriage5B = New Global.System.Data.DataColumn("Uriage5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5B)
            Me.columnUriage5C = New Global.System.Data.DataColumn("Uriage5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5C)
            Me.columnUriage5D = New Global.System.Data.DataColumn("Uriage5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5D)
            Me.columnUriWariai5 = New Global.System.Data.DataColumn("UriWariai5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai5)
            Me.columnUriage6A = New Global.System.Data.DataColumn("Uriage6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6A)
            Me.columnUriage6B = New Global.System.Data.DataColumn("Uriage6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6B)
            Me.columnUriage6C = New Global.System.Data.DataColumn("Uriage6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6C)
            Me.columnUriage6D = New Global.System.Data.DataColumn("Uriage6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6D)
            Me.columnUriWariai6 = New Global.System.Data.DataColumn("UriWariai6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai6)
            Me.columnShohizeiGokeiA = New Global.System.Data.DataColumn("ShohizeiGokeiA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiA)
            Me.columnShohizeiGokeiB = New Global.System.Data.DataColumn("ShohizeiGokeiB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiB)
            Me.columnShohizeiGokeiC = New Global.System.Data.DataColumn("ShohizeiGokeiC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiC)
            Me.columnShohizeiGokeiD = New Global.System.Data.DataColumn("ShohizeiGokeiD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiD)
            Me.columnShohizei1A = New Global.System.Data.DataColumn("Shohizei1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1A)
            Me.columnShohizei1B = New Global.System.Data.DataColumn("Shohizei1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1B)
            Me.columnShohizei1C = New Global.System.Data.DataColumn("Shohizei1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1C)
            Me.columnShohizei1D = New Global.System.Data.DataColumn("Shohizei1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1D)
            Me.columnShohizei2A = New Global.System.Data.DataColumn("Shohizei2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2A)
            Me.columnShohizei2B = New Global.System.Data.DataColumn("Shohizei2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2B)
            Me.columnShohizei2C = New Global.System.Data.DataColumn("Shohizei2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2C)
            Me.columnShohizei2D = New Global.System.Data.DataColumn("Shohizei2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2D)
            Me.columnShohizei3A = New Global.System.Data.DataColumn("Shohizei3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3A)
            Me.columnShohizei3B = New Global.System.Data.DataColumn("Shohizei3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3B)
            Me.columnShohizei3C = New Global.System.Data.DataColumn("Shohizei3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3C)
            Me.columnShohizei3D = New Global.System.Data.DataColumn("Shohizei3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3D)
            Me.columnShohizei4A = New Global.System.Data.DataColumn("Shohizei4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4A)
            Me.columnShohizei4B = New Global.System.Data.DataColumn("Shohizei4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4B)
            Me.columnShohizei4C = New Global.System.Data.DataColumn("Shohizei4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4C)
            Me.columnShohizei4D = New Global.System.Data.DataColumn("Shohizei4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4D)
            Me.columnShohizei5A = New Global.System.Data.DataColumn("Shohizei5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5A)
            Me.columnShohizei5B = New Global.System.Data.DataColumn("Shohizei5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5B)
            Me.columnShohizei5C = New Global.System.Data.DataColumn("Shohizei5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5C)
            Me.columnShohizei5D = New Global.System.Data.DataColumn("Shohizei5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5D)
            Me.columnShohizei6A = New Global.System.Data.DataColumn("Shohizei6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6A)
            Me.columnShohizei6B = New Global.System.Data.DataColumn("Shohizei6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6B)
            Me.columnShohizei6C = New Global.System.Data.DataColumn("Shohizei6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6C)
            Me.columnShohizei6D = New Global.System.Data.DataColumn("Shohizei6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6D)
            Me.columnHyojiKbn = New Global.System.Data.DataColumn("HyojiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiKbn)
            Me.columnLineCount = New Global.System.Data.DataColumn("LineCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineCount)
            Me.columnTokurei = New Global.System.Data.DataColumn("Tokurei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokurei)
            Me.columnMinashiKingaku1A = New Global.System.Data.DataColumn("MinashiKingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1A)
            Me.columnMinashiKingaku1B = New Global.System.Data.DataColumn("MinashiKingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1B)
            Me.columnMinashiKingaku1C = New Global.System.Data.DataColumn("MinashiKingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1C)
            Me.columnMinashiKingaku1D = New Global.System.Data.DataColumn("MinashiKingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1D)
            Me.columnMinashiKingaku2A = New Global.System.Data.DataColumn("MinashiKingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2A)
            Me.columnMinashiKingaku2B = New Global.System.Data.DataColumn("MinashiKingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2B)
            Me.columnMinashiKingaku2C = New Global.System.Data.DataColumn("MinashiKingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2C)
            Me.columnMinashiKingaku2D = New Global.System.Data.DataColumn("MinashiKingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2D)
            Me.columnMinashiKingaku3A = New Global.System.Data.DataColumn("MinashiKingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3A)
            Me.columnMinashiKingaku3B = New Global.System.Data.DataColumn("MinashiKingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3B)
            Me.columnMinashiKingaku3C = New Global.System.Data.DataColumn("MinashiKingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3C)
            Me.columnMinashiKingaku3D = New Global.System.Data.DataColumn("MinashiKingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3D)
            Me.columnJigyoKbn2D = New Global.System.Data.DataColumn("JigyoKbn2D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn2D)
            Me.columnJigyoKbn3D = New Global.System.Data.DataColumn("JigyoKbn3D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn3D)
            Me.columnSelectCalcKbnD = New Global.System.Data.DataColumn("SelectCalcKbnD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectCalcKbnD)
            Me.columnSelectZeigakuA = New Global.System.Data.DataColumn("SelectZeigakuA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuA)
            Me.columnSelectZeigakuB = New Global.System.Data.DataColumn("SelectZeigakuB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuB)
            Me.columnSelectZeigakuC = New Global.System.Data.DataColumn("SelectZeigakuC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuC)
            Me.columnSelectZeigakuD = New Global.System.Data.DataColumn("SelectZeigakuD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuD)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShZeigakuOutput2Row() As C_ZaiShZeigakuOutput2Row
            Return CType(Me.NewRow,C_ZaiShZeigakuOutput2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShZeigakuOutput2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShZeigakuOutput2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShZeigakuOutput2RowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2RowChanged(Me, New C_ZaiShZeigakuOutput2RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShZeigakuOutput2RowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2RowChanging(Me, New C_ZaiShZeigakuOutput2RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShZeigakuOutput2RowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2RowDeleted(Me, New C_ZaiShZeigakuOutput2RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShZeigakuOutput2RowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2RowDeleting(Me, New C_ZaiShZeigakuOutput2RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShZeigakuOutput2Row(ByVal row As C_ZaiShZeigakuOutput2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShZeigakuOutput2Data = New CZaiShZeigakuOutput2Data()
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
            attribute2.FixedValue = "C_ZaiShZeigakuOutput2DataTable"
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
    Partial Public Class C_ZaiShZeigakuOutput2Row
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShZeigakuOutput2 As C_ZaiShZeigakuOutput2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShZeigakuOutput2 = CType(Me.Table,C_ZaiShZeigakuOutput2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'KazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
