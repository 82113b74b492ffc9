Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput2Data
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiShZeigakuOutput2DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput2Row)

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

        Private columnUriageGokeiA As Global.System.Data.DataColumn

        Private columnUriageGokeiB As Global.System.Data.DataColumn

        Private columnUriageGokeiC As Global.System.Data.DataColumn

        Private columnUriageGokeiD As Global.System.Data.DataColumn

        Private columnUriage1A As Global.System.Data.DataColumn

        Private columnUriage1B As Global.System.Data.DataColumn

        Private columnUriage1C As Global.System.Data.DataColumn

        Private columnUriage1D As Global.System.Data.DataColumn

        Private columnUriWariai1 As Global.System.Data.DataColumn

        Private columnUriage2A As Global.System.Data.DataColumn

        Private columnUriage2B As Global.System.Data.DataColumn

        Private columnUriage2C As Global.System.Data.DataColumn

        Private columnUriage2D As Global.System.Data.DataColumn

        Private columnUriWariai2 As Global.System.Data.DataColumn

        Private columnUriage3A As Global.System.Data.DataColumn

        Private columnUriage3B As Global.System.Data.DataColumn

        Private columnUriage3C As Global.System.Data.DataColumn

        Private columnUriage3D As Global.System.Data.DataColumn

        Private columnUriWariai3 As Global.System.Data.DataColumn

        Private columnUriage4A As Global.System.Data.DataColumn

        Private columnUriage4B As Global.System.Data.DataColumn

        Private columnUriage4C As Global.System.Data.DataColumn

        Private columnUriage4D As Global.System.Data.DataColumn

        Private columnUriWariai4 As Global.System.Data.DataColumn

        Private columnUriage5A As Global.System.Data.DataColumn

        Private columnUriage5B As Global.System.Data.DataColumn

        Private columnUriage5C As Global.System.Data.DataColumn

        Private columnUriage5D As Global.System.Data.DataColumn

        Private columnUriWariai5 As Global.System.Data.DataColumn

        Private columnUriage6A As Global.System.Data.DataColumn

        Private columnUriage6B As Global.System.Data.DataColumn

        Private columnUriage6C As Global.System.Data.DataColumn

        Private columnUriage6D As Global.System.Data.DataColumn

        Private columnUriWariai6 As Global.System.Data.DataColumn

        Private columnShohizeiGokeiA As Global.System.Data.DataColumn

        Private columnShohizeiGokeiB As Global.System.Data.DataColumn

        Private columnShohizeiGokeiC As Global.System.Data.DataColumn

        Private columnShohizeiGokeiD As Global.System.Data.DataColumn

        Private columnShohizei1A As Global.System.Data.DataColumn

        Private columnShohizei1B As Global.System.Data.DataColumn

        Private columnShohizei1C As Global.System.Data.DataColumn

        Private columnShohizei1D As Global.System.Data.DataColumn

        Private columnShohizei2A As Global.System.Data.DataColumn

        Private columnShohizei2B As Global.System.Data.DataColumn

        Private columnShohizei2C As Global.System.Data.DataColumn

        Private columnShohizei2D As Global.System.Data.DataColumn

        Private columnShohizei3A As Global.System.Data.DataColumn

        Private columnShohizei3B As Global.System.Data.DataColumn

        Private columnShohizei3C As Global.System.Data.DataColumn

        Private columnShohizei3D As Global.System.Data.DataColumn

        Private columnShohizei4A As Global.System.Data.DataColumn

        Private columnShohizei4B As Global.System.Data.DataColumn

        Private columnShohizei4C As Global.System.Data.DataColumn

        Private columnShohizei4D As Global.System.Data.DataColumn

        Private columnShohizei5A As Global.System.Data.DataColumn

        Private columnShohizei5B As Global.System.Data.DataColumn

        Private columnShohizei5C As Global.System.Data.DataColumn

        Private columnShohizei5D As Global.System.Data.DataColumn

        Private columnShohizei6A As Global.System.Data.DataColumn

        Private columnShohizei6B As Global.System.Data.DataColumn

        Private columnShohizei6C As Global.System.Data.DataColumn

        Private columnShohizei6D As Global.System.Data.DataColumn

        Private columnHyojiKbn As Global.System.Data.DataColumn

        Private columnLineCount As Global.System.Data.DataColumn

        Private columnTokurei As Global.System.Data.DataColumn

        Private columnMinashiKingaku1A As Global.System.Data.DataColumn

        Private columnMinashiKingaku1B As Global.System.Data.DataColumn

        Private columnMinashiKingaku1C As Global.System.Data.DataColumn

        Private columnMinashiKingaku1D As Global.System.Data.DataColumn

        Private columnMinashiKingaku2A As Global.System.Data.DataColumn

        Private columnMinashiKingaku2B As Global.System.Data.DataColumn

        Private columnMinashiKingaku2C As Global.System.Data.DataColumn

        Private columnMinashiKingaku2D As Global.System.Data.DataColumn

        Private columnMinashiKingaku3A As Global.System.Data.DataColumn

        Private columnMinashiKingaku3B As Global.System.Data.DataColumn

        Private columnMinashiKingaku3C As Global.System.Data.DataColumn

        Private columnMinashiKingaku3D As Global.System.Data.DataColumn

        Private columnJigyoKbn2D As Global.System.Data.DataColumn

        Private columnJigyoKbn3D As Global.System.Data.DataColumn

        Private columnSelectCalcKbnD As Global.System.Data.DataColumn

        Private columnSelectZeigakuA As Global.System.Data.DataColumn

        Private columnSelectZeigakuB As Global.System.Data.DataColumn

        Private columnSelectZeigakuC As Global.System.Data.DataColumn

        Private columnSelectZeigakuD As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddC_ZaiShZeigakuOutput2Row( _
                    ByVal KazeiKbn As Integer, _
                    ByVal KazeiKbnName As String, _
                    ByVal FromKazeiKikanEra As String, _
                    ByVal FromKazeiKikanYY As Integer, _
                    ByVal FromKazeiKikanMM As Integer, _
                    ByVal FromKazeiKikanDD As Integer, _
                    ByVal ToKazeiKikanEra As String, _
                    ByVal ToKazeiKikanYY As Integer, _
                    ByVal ToKazeiKikanMM As Integer, _
                    ByVal ToKazeiKikanDD As Integer, _
                    ByVal JigyoName1 As String, _
                    ByVal JigyoName2 As String, _
                    ByVal JigyoName3 As String, _
                    ByVal JigyoName4 As String, _
                    ByVal JigyoName5 As String, _
                    ByVal JigyoName6 As String, _
                    ByVal UriageGokeiA As Decimal, _
                    ByVal UriageGokeiB As Decimal, _
                    ByVal UriageGokeiC As Decimal, _
                    ByVal UriageGokeiD As Decimal, _
                    ByVal Uriage1A As Decimal, _
                    ByVal Uriage1B As Decimal, _
                    ByVal Uriage1C As Decimal, _
                    ByVal Uriage1D As Decimal, _
                    ByVal UriWariai1 As Decimal, _
                    ByVal Uriage2A As Decimal, _
                    ByVal Uriage2B As Decimal, _
                    ByVal Uriage2C As Decimal, _
                    ByVal Uriage2D As Decimal, _
                    ByVal UriWariai2 As Decimal, _
                    ByVal Uriage3A As Decimal, _
                    ByVal Uriage3B As Decimal, _
                    ByVal Uriage3C As Decimal, _
                    ByVal Uriage3D As Decimal, _
                    ByVal UriWariai3 As Decimal, _
                    ByVal Uriage4A As Decimal, _
                    ByVal Uriage4B As Decimal, _
                    ByVal Uriage4C As Decimal, _
                    ByVal Uriage4D As Decimal, _
                    ByVal UriWariai4 As Decimal, _
                    ByVal Uriage5A As Decimal, _
                    ByVal Uriage5B As Decimal, _
                    ByVal Uriage5C As Decimal, _
                    ByVal Uriage5D As Decimal, _
                    ByVal UriWariai5 As Decimal, _
                    ByVal Uriage6A As Decimal, _
                    ByVal Uriage6B As Decimal, _
                    ByVal Uriage6C As Decimal, _
                    ByVal Uriage6D As Decimal, _
                    ByVal UriWariai6 As Decimal, _
                    ByVal ShohizeiGokeiA As Decimal, _
                    ByVal ShohizeiGokeiB As Decimal, _
                    ByVal ShohizeiGokeiC As Decimal, _
                    ByVal ShohizeiGokeiD As Decimal, _
                    ByVal Shohizei1A As Decimal, _
                    ByVal Shohizei1B As Decimal, _
                    ByVal Shohizei1C As Decimal, _
                    ByVal Shohizei1D As Decimal, _
                    ByVal Shohizei2A As Decimal, _
                    ByVal Shohizei2B As Decimal, _
                    ByVal Shohizei2C As Decimal, _
                    ByVal Shohizei2D As Decimal, _
                    ByVal Shohizei3A As Decimal, _
                    ByVal Shohizei3B As Decimal, _
                    ByVal Shohizei3C As Decimal, _
                    ByVal Shohizei3D As Decimal, _
                    ByVal Shohizei4A As Decimal, _
                    ByVal Shohizei4B As Decimal, _
                    ByVal Shohizei4C As Decimal, _
                    ByVal Shohizei4D As Decimal, _
                    ByVal Shohizei5A As Decimal, _
                    ByVal Shohizei5B As Decimal, _
                    ByVal Shohizei5C As Decimal, _
                    ByVal Shohizei5D As Decimal, _
                    ByVal Shohizei6A As Decimal, _
                    ByVal Shohizei6B As Decimal, _
                    ByVal Shohizei6C As Decimal, _
                    ByVal Shohizei6D As Decimal, _
                    ByVal HyojiKbn As Integer, _
                    ByVal LineCount As Integer, _
                    ByVal Tokurei As String, _
                    ByVal MinashiKingaku1A As Decimal, _
                    ByVal MinashiKingaku1B As Decimal, _
                    ByVal MinashiKingaku1C As Decimal, _
                    ByVal MinashiKingaku1D As Decimal, _
                    ByVal MinashiKingaku2A As Decimal, _
                    ByVal MinashiKingaku2B As Decimal, _
                    ByVal MinashiKingaku2C As Decimal, _
                    ByVal MinashiKingaku2D As Decimal, _
                    ByVal MinashiKingaku3A As Decimal, _
                    ByVal MinashiKingaku3B As Decimal, _
                    ByVal MinashiKingaku3C As Decimal, _
                    ByVal MinashiKingaku3D As Decimal, _
                    ByVal JigyoKbn2D As String, _
                    ByVal JigyoKbn3D As String, _
                    ByVal SelectCalcKbnD As String, _
                    ByVal SelectZeigakuA As Decimal, _
                    ByVal SelectZeigakuB As Decimal, _
                    ByVal SelectZeigakuC As Decimal, _
                    ByVal SelectZeigakuD As Decimal) As C_ZaiShZeigakuOutput2Row
            Dim rowC_ZaiShZeigakuOutput2Row As C_ZaiShZeigakuOutput2Row = CType(Me.NewRow, C_ZaiShZeigakuOutput2Row)
            Dim columnValuesArray() As Object = New Object() { _
                    KazeiKbn, _
                    KazeiKbnName, _
                    FromKazeiKikanEra, _
                    FromKazeiKikanYY, _
                    FromKazeiKikanMM, _
                    FromKazeiKikanDD, _
                    ToKazeiKikanEra, _
                    ToKazeiKikanYY, _
                    ToKazeiKikanMM, _
                    ToKazeiKikanDD, _
                    JigyoName1, _
                    JigyoName2, _
                    JigyoName3, _
                    JigyoName4, _
                    JigyoName5, _
                    JigyoName6, _
                    UriageGokeiA, _
                    UriageGokeiB, _
                    UriageGokeiC, _
                    UriageGokeiD, _
                    Uriage1A, _
                    Uriage1B, _
                    Uriage1C, _
                    Uriage1D, _
                    UriWariai1, _
                    Uriage2A, _
                    Uriage2B, _
                    Uriage2C, _
                    Uriage2D, _
                    UriWariai2, _
                    Uriage3A, _
                    Uriage3B, _
                    Uriage3C, _
                    Uriage3D, _
                    UriWariai3, _
                    Uriage4A, _
                    Uriage4B, _
                    Uriage4C, _
                    Uriage4D, _
                    UriWariai4, _
                    Uriage5A, _
                    Uriage5B, _
                    Uriage5C, _
                    Uriage5D, _
                    UriWariai5, _
                    Uriage6A, _
                    Uriage6B, _
                    Uriage6C, _
                    Uriage6D, _
                    UriWariai6, _
                    ShohizeiGokeiA, _
                    ShohizeiGokeiB, _
                    ShohizeiGokeiC, _
                    ShohizeiGokeiD, _
                    Shohizei1A, _
                    Shohizei1B, _
                    Shohizei1C, _
                    Shohizei1D, _
                    Shohizei2A, _
                    Shohizei2B, _
                    Shohizei2C, _
                    Shohizei2D, _
                    Shohizei3A, _
                    Shohizei3B, _
                    Shohizei3C, _
                    Shohizei3D, _
                    Shohizei4A, _
                    Shohizei4B, _
                    Shohizei4C, _
                    Shohizei4D, _
                    Shohizei5A, _
                    Shohizei5B, _
                    Shohizei5C, _
                    Shohizei5D, _
                    Shohizei6A, _
                    Shohizei6B, _
                    Shohizei6C, _
                    Shohizei6D, _
                    HyojiKbn, _
                    LineCount, _
                    Tokurei, _
                    MinashiKingaku1A, _
                    MinashiKingaku1B, _
                    MinashiKingaku1C, _
                    MinashiKingaku1D, _
                    MinashiKingaku2A, _
                    MinashiKingaku2B, _
                    MinashiKingaku2C, _
                    MinashiKingaku2D, _
                    MinashiKingaku3A, _
                    MinashiKingaku3B, _
                    MinashiKingaku3C, _
                    MinashiKingaku3D, _
                    JigyoKbn2D, _
                    JigyoKbn3D, _
                    SelectCalcKbnD, _
                    SelectZeigakuA, _
                    SelectZeigakuB, _
                    SelectZeigakuC, _
                    SelectZeigakuD}
            rowC_ZaiShZeigakuOutput2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShZeigakuOutput2Row)
            Return rowC_ZaiShZeigakuOutput2Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShZeigakuOutput2DataTable = CType(MyBase.Clone, C_ZaiShZeigakuOutput2DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShZeigakuOutput2DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            Me.columnUriageGokeiA = MyBase.Columns("UriageGokeiA")
            Me.columnUriageGokeiB = MyBase.Columns("UriageGokeiB")
            Me.columnUriageGokeiC = MyBase.Columns("UriageGokeiC")
            Me.columnUriageGokeiD = MyBase.Columns("UriageGokeiD")
            Me.columnUriage1A = MyBase.Columns("Uriage1A")
            Me.columnUriage1B = MyBase.Columns("Uriage1B")
            Me.columnUriage1C = MyBase.Columns("Uriage1C")
            Me.columnUriage1D = MyBase.Columns("Uriage1D")
            Me.columnUriWariai1 = MyBase.Columns("UriWariai1")
            Me.columnUriage2A = MyBase.Columns("Uriage2A")
            Me.columnUriage2B = MyBase.Columns("Uriage2B")
            Me.columnUriage2C = MyBase.Columns("Uriage2C")
            Me.columnUriage2D = MyBase.Columns("Uriage2D")
            Me.columnUriWariai2 = MyBase.Columns("UriWariai2")
            Me.columnUriage3A = MyBase.Columns("Uriage3A")
            Me.columnUriage3B = MyBase.Columns("Uriage3B")
            Me.columnUriage3C = MyBase.Columns("Uriage3C")
            Me.columnUriage3D = MyBase.Columns("Uriage3D")
            Me.columnUriWariai3 = MyBase.Columns("UriWariai3")
            Me.columnUriage4A = MyBase.Columns("Uriage4A")
            Me.columnUriage4B = MyBase.Columns("Uriage4B")
            Me.columnUriage4C = MyBase.Columns("Uriage4C")
            Me.columnUriage4D = MyBase.Columns("Uriage4D")
            Me.columnUriWariai4 = MyBase.Columns("UriWariai4")
            Me.columnUriage5A = MyBase.Columns("Uriage5A")
            Me.columnUriage5B = MyBase.Columns("Uriage5B")
            Me.columnUriage5C = MyBase.Columns("Uriage5C")
            Me.columnUriage5D = MyBase.Columns("Uriage5D")
            Me.columnUriWariai5 = MyBase.Columns("UriWariai5")
            Me.columnUriage6A = MyBase.Columns("Uriage6A")
            Me.columnUriage6B = MyBase.Columns("Uriage6B")
            Me.columnUriage6C = MyBase.Columns("Uriage6C")
            Me.columnUriage6D = MyBase.Columns("Uriage6D")
            Me.columnUriWariai6 = MyBase.Columns("UriWariai6")
            Me.columnShohizeiGokeiA = MyBase.Columns("ShohizeiGokeiA")
            Me.columnShohizeiGokeiB = MyBase.Columns("ShohizeiGokeiB")
            Me.columnShohizeiGokeiC = MyBase.Columns("ShohizeiGokeiC")
            Me.columnShohizeiGokeiD = MyBase.Columns("ShohizeiGokeiD")
            Me.columnShohizei1A = MyBase.Columns("Shohizei1A")
            Me.columnShohizei1B = MyBase.Columns("Shohizei1B")
            Me.columnShohizei1C = MyBase.Columns("Shohizei1C")
            Me.columnShohizei1D = MyBase.Columns("Shohizei1D")
            Me.columnShohizei2A = MyBase.Columns("Shohizei2A")
            Me.columnShohizei2B = MyBase.Columns("Shohizei2B")
            Me.columnShohizei2C = MyBase.Columns("Shohizei2C")
            Me.columnShohizei2D = MyBase.Columns("Shohizei2D")
            Me.columnShohizei3A = MyBase.Columns("Shohizei3A")
            Me.columnShohizei3B = MyBase.Columns("Shohizei3B")
            Me.columnShohizei3C = MyBase.Columns("Shohizei3C")
            Me.columnShohizei3D = MyBase.Columns("Shohizei3D")
            Me.columnShohizei4A = MyBase.Columns("Shohizei4A")
            Me.columnShohizei4B = MyBase.Columns("Shohizei4B")
            Me.columnShohizei4C = MyBase.Columns("Shohizei4C")
            Me.columnShohizei4D = MyBase.Columns("Shohizei4D")
            Me.columnShohizei5A = MyBase.Columns("Shohizei5A")
            Me.columnShohizei5B = MyBase.Columns("Shohizei5B")
            Me.columnShohizei5C = MyBase.Columns("Shohizei5C")
            Me.columnShohizei5D = MyBase.Columns("Shohizei5D")
            Me.columnShohizei6A = MyBase.Columns("Shohizei6A")
            Me.columnShohizei6B = MyBase.Columns("Shohizei6B")
            Me.columnShohizei6C = MyBase.Columns("Shohizei6C")
            Me.columnShohizei6D = MyBase.Columns("Shohizei6D")
            Me.columnHyojiKbn = MyBase.Columns("HyojiKbn")
            Me.columnLineCount = MyBase.Columns("LineCount")
            Me.columnTokurei = MyBase.Columns("Tokurei")
            Me.columnMinashiKingaku1A = MyBase.Columns("MinashiKingaku1A")
            Me.columnMinashiKingaku1B = MyBase.Columns("MinashiKingaku1B")
            Me.columnMinashiKingaku1C = MyBase.Columns("MinashiKingaku1C")
            Me.columnMinashiKingaku1D = MyBase.Columns("MinashiKingaku1D")
            Me.columnMinashiKingaku2A = MyBase.Columns("MinashiKingaku2A")
            Me.columnMinashiKingaku2B = MyBase.Columns("MinashiKingaku2B")
            Me.columnMinashiKingaku2C = MyBase.Columns("MinashiKingaku2C")
            Me.columnMinashiKingaku2D = MyBase.Columns("MinashiKingaku2D")
            Me.columnMinashiKingaku3A = MyBase.Columns("MinashiKingaku3A")
            Me.columnMinashiKingaku3B = MyBase.Columns("MinashiKingaku3B")
            Me.columnMinashiKingaku3C = MyBase.Columns("MinashiKingaku3C")
            Me.columnMinashiKingaku3D = MyBase.Columns("MinashiKingaku3D")
            Me.columnJigyoKbn2D = MyBase.Columns("JigyoKbn2D")
            Me.columnJigyoKbn3D = MyBase.Columns("JigyoKbn3D")
            Me.columnSelectCalcKbnD = MyBase.Columns("SelectCalcKbnD")
            Me.columnSelectZeigakuA = MyBase.Columns("SelectZeigakuA")
            Me.columnSelectZeigakuB = MyBase.Columns("SelectZeigakuB")
            Me.columnSelectZeigakuC = MyBase.Columns("SelectZeigakuC")
            Me.columnSelectZeigakuD = MyBase.Columns("SelectZeigakuD")
        End Sub

    End Class

End Class
