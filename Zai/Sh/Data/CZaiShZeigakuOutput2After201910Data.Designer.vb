Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput2After201910Row)
        
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanEra As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanYY As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanMM As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanDD As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanEra As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanYY As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanMM As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanDD As Global.System.Data.DataColumn
        
        Private columnJigyoName1 As Global.System.Data.DataColumn
        
        Private columnJigyoName2 As Global.System.Data.DataColumn
        
        Private columnJigyoName3 As Global.System.Data.DataColumn
        
        Private columnJigyoName4 As Global.System.Data.DataColumn
        
        Private columnJigyoName5 As Global.System.Data.DataColumn
        
        Private columnJigyoName6 As Global.System.Data.DataColumn
        
        Private columnUriageGokeiX As Global.System.Data.DataColumn
        
        Private columnUriageGokeiD As Global.System.Data.DataColumn
        
        Private columnUriageGokeiE As Global.System.Data.DataColumn
        
        Private columnUriageGokeiF As Global.System.Data.DataColumn
        
        Private columnUriage1X As Global.System.Data.DataColumn
        
        Private columnUriage1D As Global.System.Data.DataColumn
        
        Private columnUriage1E As Global.System.Data.DataColumn
        
        Private columnUriage1F As Global.System.Data.DataColumn
        
        Private columnUriWariai1 As Global.System.Data.DataColumn
        
        Private columnUriage2X As Global.System.Data.DataColumn
        
        Private columnUriage2D As Global.System.Data.DataColumn
        
        Private columnUriage2E As Global.System.Data.DataColumn
        
        Private columnUriage2F As Global.System.Data.DataColumn
        
        Private columnUriWariai2 As Global.System.Data.DataColumn
        
        Private columnUriage3X As Global.System.Data.DataColumn
        
        Private columnUriage3D As Global.System.Data.DataColumn
        
        Private columnUriage3E As Global.System.Data.DataColumn
        
        Private columnUriage3F As Global.System.Data.DataColumn
        
        Private columnUriWariai3 As Global.System.Data.DataColumn
        
        Private columnUriage4X As Global.System.Data.DataColumn
        
        Private columnUriage4D As Global.System.Data.DataColumn
        
        Private columnUriage4E As Global.System.Data.DataColumn
        
        Private columnUriage4F As Global.System.Data.DataColumn
        
        Private columnUriWariai4 As Global.System.Data.DataColumn
        
        Private columnUriage5X As Global.System.Data.DataColumn
        
        Private columnUriage5D As Global.System.Data.DataColumn
        
        Private columnUriage5E As Global.System.Data.DataColumn
        
        Private columnUriage5F As Global.System.Data.DataColumn
        
        Private columnUriWariai5 As Global.System.Data.DataColumn
        
        Private columnUriage6X As Global.System.Data.DataColumn
        
        Private columnUriage6D As Global.System.Data.DataColumn
        
        Private columnUriage6E As Global.System.Data.DataColumn
        
        Private columnUriage6F As Global.System.Data.DataColumn
        
        Private columnUriWariai6 As Global.System.Data.DataColumn
        
        Private columnShohizeiGokeiX As Global.System.Data.DataColumn
        
        Private columnShohizeiGokeiD As Global.System.Data.DataColumn
        
        Private columnShohizeiGokeiE As Global.System.Data.DataColumn
        
        Private columnShohizeiGokeiF As Global.System.Data.DataColumn
        
        Private columnShohizei1X As Global.System.Data.DataColumn
        
        Private columnShohizei1D As Global.System.Data.DataColumn
        
        Private columnShohizei1E As Global.System.Data.DataColumn
        
        Private columnShohizei1F As Global.System.Data.DataColumn
        
        Private columnShohizei2X As Global.System.Data.DataColumn
        
        Private columnShohizei2D As Global.System.Data.DataColumn
        
        Private columnShohizei2E As Global.System.Data.DataColumn
        
        Private columnShohizei2F As Global.System.Data.DataColumn
        
        Private columnShohizei3X As Global.System.Data.DataColumn
        
        Private columnShohizei3D As Global.System.Data.DataColumn
        
        Private columnShohizei3E As Global.System.Data.DataColumn
        
        Private columnShohizei3F As Global.System.Data.DataColumn
        
        Private columnShohizei4X As Global.System.Data.DataColumn
        
        Private columnShohizei4D As Global.System.Data.DataColumn
        
        Private columnShohizei4E As Global.System.Data.DataColumn
        
        Private columnShohizei4F As Global.System.Data.DataColumn
        
        Private columnShohizei5X As Global.System.Data.DataColumn
        
        Private columnShohizei5D As Global.System.Data.DataColumn
        
        Private columnShohizei5E As Global.System.Data.DataColumn
        
        Private columnShohizei5F As Global.System.Data.DataColumn
        
        Private columnShohizei6X As Global.System.Data.DataColumn
        
        Private columnShohizei6D As Global.System.Data.DataColumn
        
        Private columnShohizei6E As Global.System.Data.DataColumn
        
        Private columnShohizei6F As Global.System.Data.DataColumn
        
        Private columnHyojiKbn As Global.System.Data.DataColumn
        
        Private columnLineCount As Global.System.Data.DataColumn
        
        Private columnTokurei As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku1X As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku1D As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku1E As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku1F As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku2X As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku2D As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku2E As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku2F As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku3X As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku3D As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku3E As Global.System.Data.DataColumn
        
        Private columnMinashiKingaku3F As Global.System.Data.DataColumn
        
        Private columnJigyoKbn2F As Global.System.Data.DataColumn
        
        Private columnJigyoKbn3F As Global.System.Data.DataColumn
        
        Private columnSelectCalcKbnF As Global.System.Data.DataColumn
        
        Private columnSelectZeigakuX As Global.System.Data.DataColumn
        
        Private columnSelectZeigakuD As Global.System.Data.DataColumn
        
        Private columnSelectZeigakuE As Global.System.Data.DataColumn
        
        Private columnSelectZeigakuF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddC_ZaiShZeigakuOutput2After201910Row(ByVal KazeiKbn As Integer, ByVal KazeiKbnName As String, ByVal FromKazeiKikanEra As String, ByVal FromKazeiKikanYY As Integer, ByVal FromKazeiKikanMM As Integer, ByVal FromKazeiKikanDD As Integer, ByVal ToKazeiKikanEra As String, ByVal ToKazeiKikanYY As Integer, ByVal ToKazeiKikanMM As Integer, ByVal ToKazeiKikanDD As Integer, ByVal JigyoName1 As String, ByVal JigyoName2 As String, ByVal JigyoName3 As String, ByVal JigyoName4 As String, ByVal JigyoName5 As String, ByVal JigyoName6 As String, ByVal UriageGokeiX As Decimal, ByVal UriageGokeiD As Decimal, ByVal UriageGokeiE As Decimal, ByVal UriageGokeiF As Decimal, ByVal Uriage1X As Decimal, ByVal Uriage1D As Decimal, ByVal Uriage1E As Decimal, ByVal Uriage1F As Decimal, ByVal UriWariai1 As Decimal, ByVal Uriage2X As Decimal, ByVal Uriage2D As Decimal, ByVal Uriage2E As Decimal, ByVal Uriage2F As Decimal, ByVal UriWariai2 As Decimal, ByVal Uriage3X As Decimal, ByVal Uriage3D As Decimal, ByVal Uriage3E As Decimal, ByVal Uriage3F As Decimal, ByVal UriWariai3 As Decimal, ByVal Uriage4X As Decimal, ByVal Uriage4D As Decimal, ByVal Uriage4E As Decimal, ByVal Uriage4F As Decimal, ByVal UriWariai4 As Decimal, ByVal Uriage5X As Decimal, ByVal Uriage5D As Decimal, ByVal Uriage5E As Decimal, ByVal Uriage5F As Decimal, ByVal UriWariai5 As Decimal, ByVal Uriage6X As Decimal, ByVal Uriage6D As Decimal, ByVal Uriage6E As Decimal, ByVal Uriage6F As Decimal, ByVal UriWariai6 As Decimal, ByVal ShohizeiGokeiX As Decimal, ByVal ShohizeiGokeiD As Decimal, ByVal ShohizeiGokeiE As Decimal, ByVal ShohizeiGokeiF As Decimal, ByVal Shohizei1X As Decimal, ByVal Shohizei1D As Decimal, ByVal Shohizei1E As Decimal, ByVal Shohizei1F As Decimal, ByVal Shohizei2X As Decimal, ByVal Shohizei2D As Decimal, ByVal Shohizei2E As Decimal, ByVal Shohizei2F As Decimal, ByVal Shohizei3X As Decimal, ByVal Shohizei3D As Decimal, ByVal Shohizei3E As Decimal, ByVal Shohizei3F As Decimal, ByVal Shohizei4X As Decimal, ByVal Shohizei4D As Decimal, ByVal Shohizei4E As Decimal, ByVal Shohizei4F As Decimal, ByVal Shohizei5X As Decimal, ByVal Shohizei5D As Decimal, ByVal Shohizei5E As Decimal, ByVal Shohizei5F As Decimal, ByVal Shohizei6X As Decimal, ByVal Shohizei6D As Decimal, ByVal Shohizei6E As Decimal, ByVal Shohizei6F As Decimal, ByVal HyojiKbn As Integer, ByVal LineCount As Integer, ByVal Tokurei As String, ByVal MinashiKingaku1X As Decimal, ByVal MinashiKingaku1D As Decimal, ByVal MinashiKingaku1E As Decimal, ByVal MinashiKingaku1F As Decimal, ByVal MinashiKingaku2X As Decimal, ByVal MinashiKingaku2D As Decimal, ByVal MinashiKingaku2E As Decimal, ByVal MinashiKingaku2F As Decimal, ByVal MinashiKingaku3X As Decimal, ByVal MinashiKingaku3D As Decimal, ByVal MinashiKingaku3E As Decimal, ByVal MinashiKingaku3F As Decimal, ByVal JigyoKbn2F As String, ByVal JigyoKbn3F As String, ByVal SelectCalcKbnF As String, ByVal SelectZeigakuX As Decimal, ByVal SelectZeigakuD As Decimal, ByVal SelectZeigakuE As Decimal, ByVal SelectZeigakuF As Decimal) As C_ZaiShZeigakuOutput2After201910Row
            Dim rowC_ZaiShZeigakuOutput2After201910Row As C_ZaiShZeigakuOutput2After201910Row = CType(Me.NewRow,C_ZaiShZeigakuOutput2After201910Row)
            Dim columnValuesArray() As Object = New Object() {KazeiKbn, KazeiKbnName, FromKazeiKikanEra, FromKazeiKikanYY, FromKazeiKikanMM, FromKazeiKikanDD, ToKazeiKikanEra, ToKazeiKikanYY, ToKazeiKikanMM, ToKazeiKikanDD, JigyoName1, JigyoName2, JigyoName3, JigyoName4, JigyoName5, JigyoName6, UriageGokeiX, UriageGokeiD, UriageGokeiE, UriageGokeiF, Uriage1X, Uriage1D, Uriage1E, Uriage1F, UriWariai1, Uriage2X, Uriage2D, Uriage2E, Uriage2F, UriWariai2, Uriage3X, Uriage3D, Uriage3E, Uriage3F, UriWariai3, Uriage4X, Uriage4D, Uriage4E, Uriage4F, UriWariai4, Uriage5X, Uriage5D, Uriage5E, Uriage5F, UriWariai5, Uriage6X, Uriage6D, Uriage6E, Uriage6F, UriWariai6, ShohizeiGokeiX, ShohizeiGokeiD, ShohizeiGokeiE, ShohizeiGokeiF, Shohizei1X, Shohizei1D, Shohizei1E, Shohizei1F, Shohizei2X, Shohizei2D, Shohizei2E, Shohizei2F, Shohizei3X, Shohizei3D, Shohizei3E, Shohizei3F, Shohizei4X, Shohizei4D, Shohizei4E, Shohizei4F, Shohizei5X, Shohizei5D, Shohizei5E, Shohizei5F, Shohizei6X, Shohizei6D, Shohizei6E, Shohizei6F, HyojiKbn, LineCount, Tokurei, MinashiKingaku1X, MinashiKingaku1D, MinashiKingaku1E, MinashiKingaku1F, MinashiKingaku2X, MinashiKingaku2D, MinashiKingaku2E, MinashiKingaku2F, MinashiKingaku3X, MinashiKingaku3D, MinashiKingaku3E, MinashiKingaku3F, JigyoKbn2F, JigyoKbn3F, SelectCalcKbnF, SelectZeigakuX, SelectZeigakuD, SelectZeigakuE, SelectZeigakuF}
            rowC_ZaiShZeigakuOutput2After201910Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShZeigakuOutput2After201910Row)
            Return rowC_ZaiShZeigakuOutput2After201910Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShZeigakuOutput2After201910DataTable = CType(MyBase.Clone,C_ZaiShZeigakuOutput2After201910DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShZeigakuOutput2After201910DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnKazeiKbnName = MyBase.Columns("KazeiKbnName")
            Me.columnFromKazeiKikanEra = MyBase.Columns("FromKazeiKikanEra")
            Me.columnFromKazeiKikanYY = MyBase.Columns("FromKazeiKikanYY")
            Me.columnFromKazeiKikanMM = MyBase.Columns("FromKazeiKikanMM")
            Me.columnFromKazeiKikanDD = MyBase.Columns("FromKazeiKikanDD")
            Me.columnToKazeiKikanEra = MyBase.Columns("ToKazeiKikanEra")
            Me.columnToKazeiKikanYY = MyBase.Columns("ToKazeiKikanYY")
            Me.columnToKazeiKikanMM = MyBase.Columns("ToKazeiKikanMM")
            Me.columnToKazeiKikanDD = MyBase.Columns("ToKazeiKikanDD")
            Me.columnJigyoName1 = MyBase.Columns("JigyoName1")
            Me.columnJigyoName2 = MyBase.Columns("JigyoName2")
            Me.columnJigyoName3 = MyBase.Columns("JigyoName3")
            Me.columnJigyoName4 = MyBase.Columns("JigyoName4")
            Me.columnJigyoName5 = MyBase.Columns("JigyoName5")
            Me.columnJigyoName6 = MyBase.Columns("JigyoName6")
            Me.columnUriageGokeiX = MyBase.Columns("UriageGokeiX")
            Me.columnUriageGokeiD = MyBase.Columns("UriageGokeiD")
            Me.columnUriageGokeiE = MyBase.Columns("UriageGokeiE")
            Me.columnUriageGokeiF = MyBase.Columns("UriageGokeiF")
            Me.columnUriage1X = MyBase.Columns("Uriage1X")
            Me.columnUriage1D = MyBase.Columns("Uriage1D")
            Me.columnUriage1E = MyBase.Columns("Uriage1E")
            Me.columnUriage1F = MyBase.Columns("Uriage1F")
            Me.columnUriWariai1 = MyBase.Columns("UriWariai1")
            Me.columnUriage2X = MyBase.Columns("Uriage2X")
            Me.columnUriage2D = MyBase.Columns("Uriage2D")
            Me.columnUriage2E = MyBase.Columns("Uriage2E")
            Me.columnUriage2F = MyBase.Columns("Uriage2F")
            Me.columnUriWariai2 = MyBase.Columns("UriWariai2")
            Me.columnUriage3X = MyBase.Columns("Uriage3X")
            Me.columnUriage3D = MyBase.Columns("Uriage3D")
            Me.columnUriage3E = MyBase.Columns("Uriage3E")
            Me.columnUriage3F = MyBase.Columns("Uriage3F")
            Me.columnUriWariai3 = MyBase.Columns("UriWariai3")
            Me.columnUriage4X = MyBase.Columns("Uriage4X")
            Me.columnUriage4D = MyBase.Columns("Uriage4D")
            Me.columnUriage4E = MyBase.Columns("Uriage4E")
            Me.columnUriage4F = MyBase.Columns("Uriage4F")
            Me.columnUriWariai4 = MyBase.Columns("UriWariai4")
            Me.columnUriage5X = MyBase.Columns("Uriage5X")
            Me.columnUriage5D = MyBase.Columns("Uriage5D")
            Me.columnUriage5E = MyBase.Columns("Uriage5E")
            Me.columnUriage5F = MyBase.Columns("Uriage5F")
            Me.columnUriWariai5 = MyBase.Columns("UriWariai5")
            Me.columnUriage6X = MyBase.Columns("Uriage6X")
            Me.columnUriage6D = MyBase.Columns("Uriage6D")
            Me.columnUriage6E = MyBase.Columns("Uriage6E")
            Me.columnUriage6F = MyBase.Columns("Uriage6F")
            Me.columnUriWariai6 = MyBase.Columns("UriWariai6")
            Me.columnShohizeiGokeiX = MyBase.Columns("ShohizeiGokeiX")
            Me.columnShohizeiGokeiD = MyBase.Columns("ShohizeiGokeiD")
            Me.columnShohizeiGokeiE = MyBase.Columns("ShohizeiGokeiE")
            Me.columnShohizeiGokeiF = MyBase.Columns("ShohizeiGokeiF")
            Me.columnShohizei1X = MyBase.Columns("Shohizei1X")
            Me.columnShohizei1D = MyBase.Columns("Shohizei1D")
            Me.columnShohizei1E = MyBase.Columns("Shohizei1E")
            Me.columnShohizei1F = MyBase.Columns("Shohizei1F")
            Me.columnShohizei2X = MyBase.Columns("Shohizei2X")
            Me.columnShohizei2D = MyBase.Columns("Shohizei2D")
            Me.columnShohizei2E = MyBase.Columns("Shohizei2E")
            Me.columnShohizei2F = MyBase.Columns("Shohizei2F")
            Me.columnShohizei3X = MyBase.Columns("Shohizei3X")
            Me.columnShohizei3D = MyBase.Columns("Shohizei3D")
            Me.columnShohizei3E = MyBase.Columns("Shohizei3E")
            Me.columnShohizei3F = MyBase.Columns("Shohizei3F")
            Me.columnShohizei4X = MyBase.Columns("Shohizei4X")
            Me.columnShohizei4D = MyBase.Columns("Shohizei4D")
            Me.columnShohizei4E = MyBase.Columns("Shohizei4E")
            Me.columnShohizei4F = MyBase.Columns("Shohizei4F")
            Me.columnShohizei5X = MyBase.Columns("Shohizei5X")
            Me.columnShohizei5D = MyBase.Columns("Shohizei5D")
            Me.columnShohizei5E = MyBase.Columns("Shohizei5E")
            Me.columnShohizei5F = MyBase.Columns("Shohizei5F")
            Me.columnShohizei6X = MyBase.Columns("Shohizei6X")
            Me.columnShohizei6D = MyBase.Columns("Shohizei6D")
            Me.columnShohizei6E = MyBase.Columns("Shohizei6E")
            Me.columnShohizei6F = MyBase.Columns("Shohizei6F")
            Me.columnHyojiKbn = MyBase.Columns("HyojiKbn")
            Me.columnLineCount = MyBase.Columns("LineCount")
            Me.columnTokurei = MyBase.Columns("Tokurei")
            Me.columnMinashiKingaku1X = MyBase.Columns("MinashiKingaku1X")
            Me.columnMinashiKingaku1D = MyBase.Columns("MinashiKingaku1D")
            Me.columnMinashiKingaku1E = MyBase.Columns("MinashiKingaku1E")
            Me.columnMinashiKingaku1F = MyBase.Columns("MinashiKingaku1F")
            Me.columnMinashiKingaku2X = MyBase.Columns("MinashiKingaku2X")
            Me.columnMinashiKingaku2D = MyBase.Columns("MinashiKingaku2D")
            Me.columnMinashiKingaku2E = MyBase.Columns("MinashiKingaku2E")
            Me.columnMinashiKingaku2F = MyBase.Columns("MinashiKingaku2F")
            Me.columnMinashiKingaku3X = MyBase.Columns("MinashiKingaku3X")
            Me.columnMinashiKingaku3D = MyBase.Columns("MinashiKingaku3D")
            Me.columnMinashiKingaku3E = MyBase.Columns("MinashiKingaku3E")
            Me.columnMinashiKingaku3F = MyBase.Columns("MinashiKingaku3F")
            Me.columnJigyoKbn2F = MyBase.Columns("JigyoKbn2F")
            Me.columnJigyoKbn3F = MyBase.Columns("JigyoKbn3F")
            Me.columnSelectCalcKbnF = MyBase.Columns("SelectCalcKbnF")
            Me.columnSelectZeigakuX = MyBase.Columns("SelectZeigakuX")
            Me.columnSelectZeigakuD = MyBase.Columns("SelectZeigakuD")
            Me.columnSelectZeigakuE = MyBase.Columns("SelectZeigakuE")
            Me.columnSelectZeigakuF = MyBase.Columns("SelectZeigakuF")
        End Sub
        
    End Class
    
End Class
