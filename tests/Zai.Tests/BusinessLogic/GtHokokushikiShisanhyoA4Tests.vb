Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The A4 report-style trial balance (ZaiGtHokokushikiShisanhyoA4OutputCreateLogic.CreateReportData, 046) with the
    ''' output style's impairment choice (ShisanhyoGensonSonshituKbn) on: the balance of an account whose element code ends
    ''' in 3 prints on the line of the one ending in 2 (the seeded 売掛金 '13' on 普通預金 '12'); and for a client without a
    ''' compound-entry account. Each test's voucher, rows and style choice are put back at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class GtHokokushikiShisanhyoA4Tests

        Private Shared Function NewContext() As UserContextData
            Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            Return context
        End Function

        ''' <summary>
        ''' April's sale on account (売掛金 50,000), printed month by month for April and May: 普通預金's line shows the
        ''' 50,000 on both pages, the May page too (before: the shared balance row took it again on each page, 100,000).
        ''' </summary>
        <Fact>
        Public Sub ImpairmentBalanceIsAddedOncePerPage()
            Dim style As Object = Db.Scalar("SELECT ShisanhyoGensonSonshituKbn FROM M_ZaiOutputStyle WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("UPDATE M_ZaiOutputStyle SET ShisanhyoGensonSonshituKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) " &
                    "VALUES ('0001', 1, 99671, 0, '0', @p0, 3, 50000, 5, 50000, 50000)", #4/10/2026#)
            Dim pages As New List(Of Decimal)()
            Try
                Dim input As New ZaiGtShisanhyoInputData() With {.OutputRuiseki = 0, .KiKbn = 1, .TsukisuFrom = 1, .TsukisuTo = 2, .KessanShiwakeKbn = 1}
                Dim result = New ZaiGtHokokushikiShisanhyoA4OutputCreateLogic().CreateReportData(NewContext(), input)
                For Each page In result.ShisanhyoHakushiA4MeisaiDs
                    pages.Add(page.C_ZaiShisanhyoHakushiA4Meisai.Single(Function(r) r.GyoKbn = "0" AndAlso r.InyoKamokuNaibuID = 2).TogetsuZandaka)
                Next
            Finally
                Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99671")
                Db.Exec("UPDATE M_ZaiOutputStyle SET ShisanhyoGensonSonshituKbn = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", style)
            End Try
            Assert.Equal({50000D, 50000D}, pages)
        End Sub

        ''' <summary>
        ''' No account is the compound-entry account (the office's elements name none as FukugoKanjo) and the style leaves
        ''' the compound account out (ShisanhyoFukugokanjoKbn off): April's page is made, 売掛金's line with its 50,000 and no
        ''' compound-account error (before: the compound balance check read the missing account data,
        ''' NullReferenceException).
        ''' </summary>
        <Fact>
        Public Sub ReportIsMadeForAClientWithoutCompoundAccount()
            Dim style As Object = Db.Scalar("SELECT ShisanhyoFukugokanjoKbn FROM M_ZaiOutputStyle WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("UPDATE M_ZaiOutputStyle SET ShisanhyoFukugokanjoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1")
            Db.Exec("DELETE FROM M_ZaiYosoShikibetsu WHERE JimushoID = '0001' AND NaibuID = 1 AND YosoShikibetsuID = 'FukugoKanjo'")
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) " &
                    "VALUES ('0001', 1, 99672, 0, '0', @p0, 3, 50000, 5, 50000, 50000)", #4/10/2026#)
            Dim result As ZaiGtHokokushikiShisanhyoA4OutputResultData
            Try
                Dim input As New ZaiGtShisanhyoInputData() With {.OutputRuiseki = 0, .KiKbn = 1, .TsukisuFrom = 1, .TsukisuTo = 1, .KessanShiwakeKbn = 1}
                result = New ZaiGtHokokushikiShisanhyoA4OutputCreateLogic().CreateReportData(NewContext(), input)
            Finally
                Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99672")
                Db.Exec("INSERT INTO M_ZaiYosoShikibetsu (JimushoID, NaibuID, YosoShikibetsuID, YosoKbn, KamokuKbn, LastUpdateUserID, LastUpdateTime) " &
                        "VALUES ('0001', 1, 'FukugoKanjo', '9', '0', 'zai01', @p0)", #4/1/2026#)
                Db.Exec("UPDATE M_ZaiOutputStyle SET ShisanhyoFukugokanjoKbn = @p0 WHERE JimushoID = '0001' AND NaibuID = 1", style)
            End Try
            Assert.Equal(0, result.FukugoErrorKbn)
            Assert.Equal(50000D, result.ShisanhyoHakushiA4MeisaiDs(0).C_ZaiShisanhyoHakushiA4Meisai.Single(Function(r) r.GyoKbn = "0" AndAlso r.InyoKamokuNaibuID = 3).TogetsuZandaka)
        End Sub

    End Class

End Namespace
