Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

Namespace BusinessLogic

    ''' <summary>
    ''' The small-company accounting checklist (mnuKsChushoKaikeiOutput, 006
    ''' frmZaiKsChushoKaikeiYoryoCheckListOutput): the data its F9 makes through 074/032 for the form (whose
    ''' print class stands in no part): the client's fiscal year split into era, year, month and day, the
    ''' submission date as entered, the office that prepares it and which of the two forms to fill.
    ''' </summary>
    <Collection("Database")>
    Public Class KKsChushoKaikeiJobTests

        <Fact>
        Public Sub ChecklistCarriesTheFiscalYearTheDateAndTheOffice()
            Dim context As UserContextData = Nothing
            UiThread.Run(Sub()
                             Using menu As frmZaiFwMenu = Program.CreateMenu()
                                 context = menu.UserContext
                             End Using
                         End Sub)

            Dim result = New ZaiKsChushoKaikeiYoryoOutputCreateLogicGW().CreateReportData(context, "令和", 9, 5, 20, True, False)

            Assert.Equal("令和", result.FromJigyoNendoEra)
            Assert.Equal(8, CInt(result.FromJigyoNendoYear))
            Assert.Equal(4, CInt(result.FromJigyoNendoMonth))
            Assert.Equal(9, CInt(result.ToJigyoNendoYear))
            Assert.Equal(3, CInt(result.ToJigyoNendoMonth))
            Assert.Equal(31, CInt(result.ToJigyoNendoDay))
            Assert.Equal("令和", result.TeishutsuEra)
            Assert.Equal(20, CInt(result.TeishutsuDay))
            Assert.Equal("テスト会計事務所", result.JimushoName)
            Assert.True(result.CheckListOutkbn)
            Assert.False(result.DouishoOutkbn)
        End Sub

    End Class

End Namespace
