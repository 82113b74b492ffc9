Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Namespace Fintech

    ''' <summary>
    ''' The menu's fintech start (frmZaiFwMenu.fintechThread_GetFintech / CheckJalnorexID) through
    ''' ZaiFwFintechUILogic on the seeded user: the service named by the FinTechApiUrl setting answers,
    ''' the user's online account (M_FwkHirobaLogin) signs in, and the fintech information grants no
    ''' contract (no group ID, no receipt or bank contract), so the fintech menu buttons stay off.
    ''' </summary>
    <Collection("Database")>
    Public Class FintechServiceTests

        <Fact>
        Public Sub MenuStartSignsInAndGetsNoContract()
            Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.KomonsakiID = "1001"
            Using logic As New ZaiFwFintechUILogic()
                Assert.True(logic.GetWebConnectFintech(context))

                Dim login As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechResultModel = logic.GetLogin(context)
                Assert.Equal("00", login.ReturnCode)
                Assert.Equal("zai01web", logic.HirobaUserID)

                Dim info As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechInfoResultModel = logic.GetFintechInfo(context)
                Assert.Equal("00", info.ReturnCode)
                Assert.Equal(String.Empty, info.FintechGroupID)
                Assert.False(info.ReceiptContract)
                Assert.False(info.BankContract)
            End Using
        End Sub

    End Class

End Namespace
