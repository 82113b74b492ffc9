Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput2After201910Row)
        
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
            Me.columnUriageGokeiX = New Global.System.Data.DataColumn("UriageGokeiX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiX)
            Me.columnUriageGokeiD = New Global.System.Data.DataColumn("UriageGokeiD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiD)
            Me.columnUriageGokeiE = New Global.System.Data.DataColumn("UriageGokeiE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiE)
            Me.columnUriageGokeiF = New Global.System.Data.DataColumn("UriageGokeiF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageGokeiF)
            Me.columnUriage1X = New Global.System.Data.DataColumn("Uriage1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1X)
            Me.columnUriage1D = New Global.System.Data.DataColumn("Uriage1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1D)
            Me.columnUriage1E = New Global.System.Data.DataColumn("Uriage1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1E)
            Me.columnUriage1F = New Global.System.Data.DataColumn("Uriage1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage1F)
            Me.columnUriWariai1 = New Global.System.Data.DataColumn("UriWariai1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai1)
            Me.columnUriage2X = New Global.System.Data.DataColumn("Uriage2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2X)
            Me.columnUriage2D = New Global.System.Data.DataColumn("Uriage2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2D)
            Me.columnUriage2E = New Global.System.Data.DataColumn("Uriage2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2E)
            Me.columnUriage2F = New Global.System.Data.DataColumn("Uriage2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage2F)
            Me.columnUriWariai2 = New Global.System.Data.DataColumn("UriWariai2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai2)
            Me.columnUriage3X = New Global.System.Data.DataColumn("Uriage3X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3X)
            Me.columnUriage3D = New Global.System.Data.DataColumn("Uriage3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3D)
            Me.columnUriage3E = New Global.System.Data.DataColumn("Uriage3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3E)
            Me.columnUriage3F = New Global.System.Data.DataColumn("Uriage3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage3F)
            Me.columnUriWariai3 = New Global.System.Data.DataColumn("UriWariai3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai3)
            Me.columnUriage4X = New Global.System.Data.DataColumn("Uriage4X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4X)
            Me.columnUriage4D = New Global.System.Data.DataColumn("Uriage4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4D)
            Me.columnUriage4E = New Global.System.Data.DataColumn("Uriage4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4E)
            Me.columnUriage4F = New Global.System.Data.DataColumn("Uriage4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage4F)
            Me.columnUriWariai4 = New Global.System.Data.DataColumn("UriWariai4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai4)
            Me.columnUriage5X = New Global.System.Data.DataColumn("Uriage5X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5X)
            Me.columnUriage5D = New Global.System.Data.DataColumn("Uriage5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5D)
            Me.columnUriage5E = New Global.System.Data.DataColumn("Uriage5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5E)
            Me.columnUriage5F = New Global.System.Data.DataColumn("Uriage5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage5F)
            Me.columnUriWariai5 = New Global.System.Data.DataColumn("UriWariai5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai5)
            Me.columnUriage6X = New Global.System.Data.DataColumn("Uriage6X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6X)
            Me.columnUriage6D = New Global.System.Data.DataColumn("Uriage6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6D)
            Me.columnUriage6E = New Global.System.Data.DataColumn("Uriage6E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6E)
            Me.columnUriage6F = New Global.System.Data.DataColumn("Uriage6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage6F)
            Me.columnUriWariai6 = New Global.System.Data.DataColumn("UriWariai6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriWariai6)
            Me.columnShohizeiGokeiX = New Global.System.Data.DataColumn("ShohizeiGokeiX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiX)
            Me.columnShohizeiGokeiD = New Global.System.Data.DataColumn("ShohizeiGokeiD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiD)
            Me.columnShohizeiGokeiE = New Global.System.Data.DataColumn("ShohizeiGokeiE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiE)
            Me.columnShohizeiGokeiF = New Global.System.Data.DataColumn("ShohizeiGokeiF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiGokeiF)
            Me.columnShohizei1X = New Global.System.Data.DataColumn("Shohizei1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1X)
            Me.columnShohizei1D = New Global.System.Data.DataColumn("Shohizei1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1D)
            Me.columnShohizei1E = New Global.System.Data.DataColumn("Shohizei1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1E)
            Me.columnShohizei1F = New Global.System.Data.DataColumn("Shohizei1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei1F)
            Me.columnShohizei2X = New Global.System.Data.DataColumn("Shohizei2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2X)
            Me.columnShohizei2D = New Global.System.Data.DataColumn("Shohizei2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2D)
            Me.columnShohizei2E = New Global.System.Data.DataColumn("Shohizei2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2E)
            Me.columnShohizei2F = New Global.System.Data.DataColumn("Shohizei2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei2F)
            Me.columnShohizei3X = New Global.System.Data.DataColumn("Shohizei3X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3X)
            Me.columnShohizei3D = New Global.System.Data.DataColumn("Shohizei3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3D)
            Me.columnShohizei3E = New Global.System.Data.DataColumn("Shohizei3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3E)
            Me.columnShohizei3F = New Global.System.Data.DataColumn("Shohizei3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3F)
            Me.columnShohizei4X = New Global.System.Data.DataColumn("Shohizei4X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4X)
            Me.columnShohizei4D = New Global.System.Data.DataColumn("Shohizei4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4D)
            Me.columnShohizei4E = New Global.System.Data.DataColumn("Shohizei4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4E)
            Me.columnShohizei4F = New Global.System.Data.DataColumn("Shohizei4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4F)
            Me.columnShohizei5X = New Global.System.Data.DataColumn("Shohizei5X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5X)
            Me.columnShohizei5D = New Global.System.Data.DataColumn("Shohizei5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5D)
            Me.columnShohizei5E = New Global.System.Data.DataColumn("Shohizei5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5E)
            Me.columnShohizei5F = New Global.System.Data.DataColumn("Shohizei5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei5F)
            Me.columnShohizei6X = New Global.System.Data.DataColumn("Shohizei6X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6X)
            Me.columnShohizei6D = New Global.System.Data.DataColumn("Shohizei6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6D)
            Me.columnShohizei6E = New Global.System.Data.DataColumn("Shohizei6E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6E)
            Me.columnShohizei6F = New Global.System.Data.DataColumn("Shohizei6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6F)
            Me.columnHyojiKbn = New Global.System.Data.DataColumn("HyojiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiKbn)
            Me.columnLineCount = New Global.System.Data.DataColumn("LineCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineCount)
            Me.columnTokurei = New Global.System.Data.DataColumn("Tokurei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokurei)
            Me.columnMinashiKingaku1X = New Global.System.Data.DataColumn("MinashiKingaku1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1X)
            Me.columnMinashiKingaku1D = New Global.System.Data.DataColumn("MinashiKingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1D)
            Me.columnMinashiKingaku1E = New Global.System.Data.DataColumn("MinashiKingaku1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1E)
            Me.columnMinashiKingaku1F = New Global.System.Data.DataColumn("MinashiKingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku1F)
            Me.columnMinashiKingaku2X = New Global.System.Data.DataColumn("MinashiKingaku2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2X)
            Me.columnMinashiKingaku2D = New Global.System.Data.DataColumn("MinashiKingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2D)
            Me.columnMinashiKingaku2E = New Global.System.Data.DataColumn("MinashiKingaku2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2E)
            Me.columnMinashiKingaku2F = New Global.System.Data.DataColumn("MinashiKingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku2F)
            Me.columnMinashiKingaku3X = New Global.System.Data.DataColumn("MinashiKingaku3X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3X)
            Me.columnMinashiKingaku3D = New Global.System.Data.DataColumn("MinashiKingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3D)
            Me.columnMinashiKingaku3E = New Global.System.Data.DataColumn("MinashiKingaku3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3E)
            Me.columnMinashiKingaku3F = New Global.System.Data.DataColumn("MinashiKingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKingaku3F)
            Me.columnJigyoKbn2F = New Global.System.Data.DataColumn("JigyoKbn2F", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn2F)
            Me.columnJigyoKbn3F = New Global.System.Data.DataColumn("JigyoKbn3F", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn3F)
            Me.columnSelectCalcKbnF = New Global.System.Data.DataColumn("SelectCalcKbnF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectCalcKbnF)
            Me.columnSelectZeigakuX = New Global.System.Data.DataColumn("SelectZeigakuX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuX)
            Me.columnSelectZeigakuD = New Global.System.Data.DataColumn("SelectZeigakuD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuD)
            Me.columnSelectZeigakuE = New Global.System.Data.DataColumn("SelectZeigakuE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuE)
            Me.columnSelectZeigakuF = New Global.System.Data.DataColumn("SelectZeigakuF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectZeigakuF)
            Me.CaseSensitive = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShZeigakuOutput2After201910Row() As C_ZaiShZeigakuOutput2After201910Row
            Return CType(Me.NewRow,C_ZaiShZeigakuOutput2After201910Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShZeigakuOutput2After201910Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShZeigakuOutput2After201910Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShZeigakuOutput2After201910RowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2After201910RowChanged(Me, New C_ZaiShZeigakuOutput2After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShZeigakuOutput2After201910RowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2After201910RowChanging(Me, New C_ZaiShZeigakuOutput2After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShZeigakuOutput2After201910RowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2After201910RowDeleted(Me, New C_ZaiShZeigakuOutput2After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShZeigakuOutput2After201910RowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput2After201910RowDeleting(Me, New C_ZaiShZeigakuOutput2After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput2After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShZeigakuOutput2After201910Row(ByVal row As C_ZaiShZeigakuOutput2After201910Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShZeigakuOutput2After201910Data = New CZaiShZeigakuOutput2After201910Data()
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
            attribute2.FixedValue = "C_ZaiShZeigakuOutput2After201910DataTable"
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
    Partial Public Class C_ZaiShZeigakuOutput2After201910Row
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShZeigakuOutput2After201910 As C_ZaiShZeigakuOutput2After201910DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShZeigakuOutput2After201910 = CType(Me.Table,C_ZaiShZeigakuOutput2After201910DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'KazeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
