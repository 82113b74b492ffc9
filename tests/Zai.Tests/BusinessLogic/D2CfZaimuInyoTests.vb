Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Cf.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Namespace BusinessLogic

    ''' <summary>
    ''' The financial data the cash-flow statement starts from (ZaiCfZaimuInyoLogic.ZaiDataInyo, 081), which the
    ''' calculation period screen (mnuCfKeisanKikanSettei) runs on F10: for the months asked, each account with a
    ''' movement gets a row of M_ZaiCFZaimuZandaka with its opening balance, debit and credit movements and closing
    ''' balance taken from the journal, and the accounts are copied into the cash-flow account table.
    ''' </summary>
    <Collection("Database")>
    Public Class D2CfZaimuInyoTests

        Private Const JimushoID As String = "0001"
        Private Const Genkin As Integer = 9231
        Private Const Uriage As Integer = 9232

        ''' <summary>
        ''' April: sales of 1,000 into cash, then 300 paid back out of it. The cash row of April carries 0 / 1,000 /
        ''' 300 / 700. Accounts and vouchers are written through the program's DACs (keys 9231-9232, 9241-9242), and
        ''' they and the cash-flow rows are removed at the end.
        ''' </summary>
        <Fact>
        Public Sub MonthMovementsAndBalancesComeFromTheJournal()
            Dim kamoku As New ZaiKanjoKamokuData()
            For Each k As Object() In New Object()() {New Object() {Genkin, "0"}, New Object() {Uriage, "1"}}
                Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
                For Each name As String In New String() {"KubunHenkoKbn", "TotalGyoKbn", "TotalLevelKbn", "BumonShiyoKbn", "ProjectShiyoKbn", "KazeiKbn", "GokeiTenkiKbn",
                                                         "HojoShiyoKbn", "SpaceHojoShiyoKbn", "HojoNameTenkiKbn", "HojoMeisaiOutputKbn", "ShuyoChangeKbn"}
                    row(name) = 0
                Next
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("KamokuNaibuID") = k(0)
                row("ShiyoKbn") = "1"
                row("KamokuCode") = k(0)
                row("KamokuCodeChar") = CStr(k(0))
                row("KamokuName") = "K" & CStr(k(0))
                row("HyojiName") = "K" & CStr(k(0))
                row("YosoKbn") = "0"
                row("KariKashiKbn") = k(1)
                row("BSPLKbn") = "0"
                row("TotalHyoKbn") = "0"
                row("TotalSeifuKbn") = "0"
                row("ShukeisakiNaibuID") = 0
                kamoku.M_ZaiKanjoKamoku.Rows.Add(row)
            Next
            Dim shiwake As New ZaiShiwakeDenpyoData()
            For Each v As Object() In New Object()() {New Object() {9241, #4/10/2026#, Genkin, Uriage, 1000D}, New Object() {9242, #4/20/2026#, Uriage, Genkin, 300D}}
                Dim row As DataRow = shiwake.M_ZaiShiwakeDenpyo.NewRow()
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("SerialNumber") = v(0)
                row("DenpyoNumber") = v(0)
                row("DeleteKbn") = False
                row("KessanKbn") = "0"
                row("DenpyoDate") = v(1)
                row("KariKamokuNaibuID") = v(2)
                row("KariHojoNaibuID") = 0
                row("KashiKamokuNaibuID") = v(3)
                row("KashiHojoNaibuID") = 0
                row("Kingaku") = v(4)
                shiwake.M_ZaiShiwakeDenpyo.Rows.Add(row)
            Next
            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            Assert.Equal(2, New ZaiKanjoKamokuDac().InsertInfo(kamoku))
            Try
                Assert.Equal(2, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))

                Call New ZaiCfZaimuInyoLogic().ZaiDataInyo(context, 1, 1)

                Dim rows = CType(New ZaiCfCfZaimuZandakaDac().SelectInfoByKiKbn(JimushoID, 1, "1"), ZaiCFZaimuZandakaData).M_ZaiCFZaimuZandaka.
                    Where(Function(r) r.ShikibetsuKamokuKbn = "1" AndAlso r.ShikibetsuKamokuNaibuID = Genkin).ToArray()
                Assert.Single(rows)
                Assert.Equal(New Decimal() {0D, 1000D, 300D, 700D}, New Decimal() {rows(0).ZengetsuZandaka, rows(0).KariHasseiGaku, rows(0).KashiHasseiGaku, rows(0).TogetsuZandaka})
            Finally
                Call New ZaiCfCfZaimuZandakaDac().DeleteInfoKikbnBetsuCfZaimuZandaka(JimushoID, 1, Cf.Data.ZaiCfConst.kikbn.futsuKi)
                Call New ZaiCFKanjoKamokuDac().DeleteInfo(JimushoID, 1)
                Call New ZaiCFHojoKamokuDac().DeleteInfo(JimushoID, 1)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo(JimushoID, 1, 9241)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo(JimushoID, 1, 9242)
                Call New ZaiKanjoKamokuDac().DeleteInfo(JimushoID, 1, Genkin)
                Call New ZaiKanjoKamokuDac().DeleteInfo(JimushoID, 1, Uriage)
            End Try
        End Sub

        ''' <summary>
        ''' The settings that still name a sub-account of an account with none (the seeded client's first two settings of
        ''' 営業収入: 売上高 and 売掛金, each given sub-account 1) both lose it as the data is taken in, not only the first.
        ''' The settings are put back and the cash-flow rows removed at the end.
        ''' </summary>
        <Fact>
        Public Sub EverySettingLosesTheSubAccountItsAccountNoLongerUses()
            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            Db.Exec("UPDATE M_ZaiCFKamokuInyoSettei SET HojoNaibuID = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND CFKamokuNaibuID = 2 AND Renban IN (1, 2)")
            Try
                Call New ZaiCfZaimuInyoLogic().ZaiDataInyo(context, 1, 1)

                Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiCFKamokuInyoSettei WHERE JimushoID = '0001' AND NaibuID = 1 AND CFKamokuNaibuID = 2 AND Renban IN (1, 2) AND HojoNaibuID IS NOT NULL")))
            Finally
                Db.Exec("UPDATE M_ZaiCFKamokuInyoSettei SET HojoNaibuID = NULL WHERE JimushoID = '0001' AND NaibuID = 1 AND CFKamokuNaibuID = 2 AND Renban IN (1, 2)")
                Call New ZaiCfCfZaimuZandakaDac().DeleteInfoKikbnBetsuCfZaimuZandaka(JimushoID, 1, Cf.Data.ZaiCfConst.kikbn.futsuKi)
                Call New ZaiCFKanjoKamokuDac().DeleteInfo(JimushoID, 1)
                Call New ZaiCFHojoKamokuDac().DeleteInfo(JimushoID, 1)
            End Try
        End Sub

    End Class

End Namespace
