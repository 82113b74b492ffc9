Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The consumption tax by calculation method, old return form (ZaiShKeisanHohoBetsuOutputCreateLogic, 028):
    ''' the individual-allocation and lump-sum rows recompute the deductible tax with the taxable sales
    ''' ratio of the full-deduction row and put it in place of the return's own deduction (field 4) in the
    ''' net tax (fields 2 + 3 - 7), rounded down to 100 yen, with the local tax at 25% of it.
    ''' </summary>
    Public Class ShKeisanHohoBetsuTests

        Private Shared Function Table(ByVal name As String, ByVal values As Dictionary(Of String, Object)) As DataSet
            Dim ds As New DataSet()
            Dim t As DataTable = ds.Tables.Add(name)
            For Each pair In values
                t.Columns.Add(pair.Key, pair.Value.GetType())
            Next
            t.Rows.Add(values.Values.ToArray())
            Return ds
        End Function

        Private Shared Sub SetField(ByVal logic As ZaiShKeisanHohoBetsuOutputCreateLogic, ByVal name As String, ByVal value As Object)
            GetType(ZaiShKeisanHohoBetsuOutputCreateLogic).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(logic, value)
        End Sub

        Private Shared Function CallPrivate(ByVal logic As ZaiShKeisanHohoBetsuOutputCreateLogic, ByVal name As String, ByVal kekka As Decimal(,)) As Decimal(,)
            Return CType(GetType(ZaiShKeisanHohoBetsuOutputCreateLogic).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(logic, New Object() {kekka}), Decimal(,))
        End Function

        ''' <summary>The return: tax 100,000, deductions 10,000 of which 9,999 deductible purchase tax.</summary>
        Private Shared Function ReturnRows() As ZaiShShohizeiCalcInfoData
            Dim info As New ZaiShShohizeiCalcInfoData()
            info.ShinkokushoIppanDs = Table(ZaiShShohizeiCalcInfoData.TableName.T_ShzShinkokushoIppan, New Dictionary(Of String, Object) From {
                {"KoujoZeigakuCalc", "0"}, {"IppanKingaku2", 100000D}, {"IppanKingaku3", 0D}, {"IppanKingaku4", 9999D},
                {"IppanKingaku7", 10000D}, {"IppanKingaku8", 0D}, {"IppanKingaku9", 90001D}})
            info.Fhyo2IppanDs = Table(ZaiShShohizeiCalcInfoData.TableName.T_ShzFhyo2Ippan, New Dictionary(Of String, Object) From {{"Fhyo2Kingaku12", 12345D}})
            Return info
        End Function

        ''' <summary>
        ''' Taxable sales 800 + 100 + 100 against non-taxable 1,000 give a ratio of 1/2, so the deduction is
        ''' 12,345 / 2 = 6,172 (cut). Net tax 100,000 - 10,000 + 9,999 - 6,172 = 93,827, cut to 93,800;
        ''' local tax 23,450, cut to 23,400; together 117,200.
        ''' </summary>
        <Fact>
        Public Sub LumpSumMethodReplacesTheReturnsDeduction()
            Dim logic As New ZaiShKeisanHohoBetsuOutputCreateLogic()
            SetField(logic, "shohizeiCalcInfoData", ReturnRows())
            Dim kekka(3, 19) As Decimal
            kekka(0, 15) = 800D
            kekka(0, 16) = 100D
            kekka(0, 17) = 100D
            kekka(0, 18) = 1000D

            Dim result = CallPrivate(logic, "CalcKyuYoshikiHonsokuIkkatsu", kekka)

            Assert.Equal(6172D, result(2, 9))
            Assert.Equal(93800D, result(2, 12))
            Assert.Equal(23400D, result(2, 13))
            Assert.Equal(117200D, result(2, 14))
            Assert.Equal(1000D, result(2, 18))
        End Sub

        ''' <summary>
        ''' Individual allocation, tax worked out per slip total (method 1): tax of purchases for taxable
        ''' sales in full (105,000 x 4 / 105 = 4,000) plus tax of common purchases at the ratio
        ''' (52,500 x 4 / 105 = 2,000, x 600 / 1,000 = 1,200): 5,200. Net tax 100,000 - 10,000 + 9,999 - 5,200
        ''' = 94,799, cut to 94,700; local tax 23,675, cut to 23,600.
        ''' </summary>
        <Fact>
        Public Sub IndividualAllocationDeductsCommonPurchasesAtTheRatio()
            Dim logic As New ZaiShKeisanHohoBetsuOutputCreateLogic()
            SetField(logic, "shohizeiCalcInfoData", ReturnRows())
            Dim totals As New CZaiTotalShohizeiDenpyoKekkaInfoData()
            For Each pair As Object() In New Object()() {New Object() {40, 105000D}, New Object() {60, 52500D}}
                Dim row = totals.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewRow()
                For Each col As DataColumn In totals.C_ZaiTotalShohizeiDenpyoKekkaInfo.Columns
                    If col.DataType Is GetType(Decimal) Then row(col) = 0D
                Next
                row("KazeiKbn") = pair(0)
                row("ZeiritsuKbn") = "2"
                row("ZeikomiKingaku") = pair(1)
                totals.C_ZaiTotalShohizeiDenpyoKekkaInfo.Rows.Add(row)
            Next
            SetField(logic, "totalShohizeiDenpyoKekkaDs", totals)
            Dim basic As New ZaiBasicInfoData()
            Dim b = basic.M_ZaiBasicInfo.NewRow()
            b("JimushoID") = "0001"
            b("NaibuID") = 1
            b("ShohizeiCalcMethodKbn") = "1"
            basic.M_ZaiBasicInfo.Rows.Add(b)
            SetField(logic, "basicInfoDs", basic)
            Dim komonsaki As New CmmKomonsakiInfoData()
            Dim k = komonsaki.M_CmmKomonsakiInfo.NewRow()
            k("JimushoID") = "0001"
            k("NaibuID") = 1
            k("JunzuruWariai") = 0D
            komonsaki.M_CmmKomonsakiInfo.Rows.Add(k)
            SetField(logic, "komonsakiInfoDs", komonsaki)
            Dim kekka(3, 19) As Decimal
            kekka(0, 15) = 600D
            kekka(0, 18) = 400D

            Dim result = CallPrivate(logic, "CalcKyuYoshikiHonsokuKobetsu", kekka)

            Assert.Equal(5200D, result(1, 9))
            Assert.Equal(94700D, result(1, 12))
            Assert.Equal(23600D, result(1, 13))
        End Sub

    End Class

End Namespace
