' Calls the private MakeKakudukeData with element and summary-balance rows built in memory, so its
' annualising and cutting are checked without touching the database. Each element ID is paired
' with its balance row only through a shared YosoKbn. Before the call, private fields are set by
' reflection to pick the balance column Zandaka6 and a period of six months.
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ks.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The financial rating figures (ZaiKsKinyuKakudukeOutputCreateLogic.MakeKakudukeData, 032) from the
    ''' summary balances of a half year: flow figures are annualised (x 12 / months, cut), then every
    ''' figure is cut to thousands, or to millions for the capacity, annual sales and period figures.
    ''' </summary>
    Public Class KsKinyuKakudukeTests

        Private Shared Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
            ' GetField returns Nothing for a renamed field, and the test then fails with
            ' NullReferenceException.
            target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(target, value)
        End Sub

        <Fact>
        Public Sub HalfYearFiguresAreAnnualisedAndScaled()
            Dim yoso As New ZaiYosoShikibetsuData()
            Dim gokei As New CZaiGokeiKamokuZandakaData()
            Dim id As Integer = 0
            ' JunUriage and KengyoUriagedaka together make up the 12,600,000 of sales that the
            ' assertions below use.
            For Each pair As Object() In New Object()() {
                    New Object() {"JunShisan", 30000000D}, New Object() {"Fusai", 70000000D},
                    New Object() {"JunUriage", 12000000D}, New Object() {"KengyoUriagedaka", 600000D},
                    New Object() {"KoteiFusai", 20000000D}, New Object() {"KoteiShisan", 45000000D},
                    New Object() {"KeijoSoneki", 1234567D}, New Object() {"GenkinYokin", 8765432D}}
                id += 1
                Dim y = yoso.M_ZaiYosoShikibetsu.NewM_ZaiYosoShikibetsuRow()
                y.JimushoID = "0001"
                y.YosoShikibetsuID = CStr(pair(0))
                ' YosoKbn runs Y01 to Y08 in list order and is copied to the matching balance row.
                y.YosoKbn = "Y" & id.ToString("00")
                yoso.M_ZaiYosoShikibetsu.AddM_ZaiYosoShikibetsuRow(y)
                Dim g = gokei.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
                g.GokeiNaibuID = id
                g.YosoKbn = y.YosoKbn
                g.Zandaka6 = CDec(pair(1))
                gokei.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(g)
            Next

            Dim logic As New ZaiKsKinyuKakudukeOutputCreateLogic()
            ' From is empty and To is Zandaka6, which is the only column the rows fill.
            ' outputTsukisuKikan 6 is the month count used in x 12 / months.
            SetField(logic, "ZandakaTargetFieldFrom", "")
            SetField(logic, "ZandakaTargetFieldTo", "Zandaka6")
            SetField(logic, "outputTsukisuKikan", 6)
            ' Arguments follow the parameter order: context, output dataset, elements, account
            ' balances, summary balances and two empty summary datasets. Only the first output row
            ' is read.
            Dim result = CType(GetType(ZaiKsKinyuKakudukeOutputCreateLogic).GetMethod("MakeKakudukeData", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(logic,
                New Object() {New UserContextData(), New CZaiKsKinyuKakudukeData(), yoso, New CZaiKamokuZandakaData(), gokei, New CZaiGokeiKamokuZandakaData(), New CZaiGokeiKamokuZandakaData()}),
                CZaiKsKinyuKakudukeData).C_ZaiKsKinyuKakuduke(0)

            Assert.Equal(30000D, result.JikoShihon)
            ' 30,000,000 + 70,000,000 = 100,000,000, given in thousands.
            Assert.Equal(100000D, result.SoShihon)
            ' 8,765,432 in thousands is cut, not rounded, to 8,765.
            Assert.Equal(8765D, result.GenkinYokin)
            ' 12,600,000 over 6 months.
            Assert.Equal(2100D, result.Gessho)
            ' 12,600,000 x 12 / 6 = 25,200,000.
            Assert.Equal(25D, result.NenSho)
            ' This is 25,200,000 in thousands, where NenSho gives the same sum in millions as 25.
            Assert.Equal(25200D, result.Uriagedaka)
            ' 30,000,000 + 20,000,000 - 45,000,000.
            Assert.Equal(5D, result.KinyuYoryoku)
            ' 1,234,567 x 2 = 2,469,134: 2 in millions, 2,469 in thousands.
            Assert.Equal(2D, result.KikanRiekigaku)
            Assert.Equal(2469D, result.KeijoRieki)
            ' 1,234,567 cut to millions without doubling gives 1.
            Assert.Equal(1D, result.KikanShuekiChokkinHanki)
        End Sub

    End Class

End Namespace
