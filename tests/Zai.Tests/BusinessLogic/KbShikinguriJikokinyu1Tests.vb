Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' The cash-flow sheet (ZaiKbShikinguriJikokinyu1OutputCreateLogic.CreateReportData, 026) for the
    ''' first month of the seeded client's year, from cash-flow figures (M_ZaiShikinGuri) written through
    ''' the program's DAC: inflow and outflow, their cash/bill shares, the balance after them, the
    ''' capital spending and the carry-over, in thousands of yen; and the half-year total column.
    ''' The test's rows are removed at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class KbShikinguriJikokinyu1Tests

        Private Const JimushoID As String = "0001"
        Private Const NaibuID As Integer = 1

        Private Shared Function NewContext() As UserContextData
            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = NaibuID
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            Return context
        End Function

        Private Shared Sub AddShikinGuri(ByVal ds As ZaiShikinGuriData, ByVal code As String, ByVal kingaku As Decimal)
            Dim row As DataRow = ds.M_ZaiShikinGuri.NewRow()
            row("JimushoID") = JimushoID
            row("NaibuID") = NaibuID
            row("KiKbn") = "1"
            row("ShikinGuriCode") = code
            row("ShikinGuriJisseki1") = kingaku
            ds.M_ZaiShikinGuri.Rows.Add(row)
        End Sub

        Private Shared Function Meisai(ByVal ds As CZaiShikinguriJikokinyu1MeisaiData, ByVal retsuKbn As Integer, ByVal komokuNumber As Integer) As CZaiShikinguriJikokinyu1MeisaiData.C_ZaiShikinguriJikokinyu1MeisaiRow
            Return ds.C_ZaiShikinguriJikokinyu1Meisai.Single(Function(r) r.RetsuKbn = retsuKbn AndAlso r.KomokuNumber = komokuNumber)
        End Function

        ''' <summary>
        ''' Month 1: cash receipts (051) 1,500,000 and bill receipts (052) 500,000; cash payments (191)
        ''' 800,000 of which 200,000 capital spending (201). Inflow 1,500 / 500 (75 % / 25 %), outflow
        ''' 600, balance after 900, capital spending 200, carried over 700. The printed month is
        ''' column 6; the half-year total (column 7) holds the same inflow and its shares.
        ''' </summary>
        <Fact>
        Public Sub MonthFiguresGiveInflowOutflowSharesAndCarryOver()
            Dim style As New ZaiOutputStyleData()
            Dim s As DataRow = style.M_ZaiOutputStyle.NewRow()
            s("JimushoID") = JimushoID
            s("NaibuID") = NaibuID
            s("KbShikinguri1KessanShiwakeKbn") = True
            style.M_ZaiOutputStyle.Rows.Add(s)
            Dim guri As New ZaiShikinGuriData()
            AddShikinGuri(guri, "051", 1500000D)
            AddShikinGuri(guri, "052", 500000D)
            AddShikinGuri(guri, "191", 800000D)
            AddShikinGuri(guri, "201", 200000D)
            ' The seed's own row of the client is set aside while the test's row stands.
            Dim seeded As DataSet = New ZaiOutputStyleDac().SelectInfo(JimushoID, NaibuID)
            Call New ZaiOutputStyleDac().DeleteInfo(JimushoID, NaibuID)
            Assert.Equal(1, New ZaiOutputStyleDac().InsertInfo(style))
            Try
                Assert.Equal(4, New ZaiShikinGuriDac().InsertInfo(guri))

                Dim result = New ZaiKbShikinguriJikokinyu1OutputCreateLogic().CreateReportData(NewContext(), 1, 1)

                Dim ds = result.ShikinguriJikokinyu1MeisaiDs(0)
                Assert.Equal(1500D, Meisai(ds, 6, 7).GenYokin)
                Assert.Equal(500D, Meisai(ds, 6, 7).Tegata)
                Assert.Equal(75D, Meisai(ds, 6, 8).GenYokin)
                Assert.Equal(25D, Meisai(ds, 6, 8).Tegata)
                Assert.Equal(600D, Meisai(ds, 6, 18).GenYokin)
                Assert.Equal(100D, Meisai(ds, 6, 19).GenYokin)
                Assert.Equal(900D, Meisai(ds, 6, 20).GenYokin)
                Assert.Equal(200D, Meisai(ds, 6, 25).GenYokin)
                Assert.Equal(700D, Meisai(ds, 6, 26).GenYokin)
                Assert.Equal(700D, Meisai(ds, 6, 33).GenYokin)
                Assert.Equal(1500D, Meisai(ds, 7, 7).GenYokin)
                Assert.Equal(75D, Meisai(ds, 7, 8).GenYokin)
                Assert.True(result.OutputDataFlg)
            Finally
                Call New ZaiShikinGuriDac().DeleteInfo(JimushoID, NaibuID)
                Call New ZaiOutputStyleDac().DeleteInfo(JimushoID, NaibuID)
                Call New ZaiOutputStyleDac().InsertInfo(seeded)
            End Try
        End Sub

    End Class

End Namespace
