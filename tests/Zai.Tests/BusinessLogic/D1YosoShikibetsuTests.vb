Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Namespace BusinessLogic

    ''' <summary>
    ''' The element-kind ranges the journal screen's account guide reads (054
    ''' ZaiFwYosoShikibetsuLogic.SelectInfoYosoShikibetsuData): all of the office's rows, as the DAC's
    ''' office select gives them (not its filtered overload).
    ''' </summary>
    <Collection("Database")>
    Public Class D1YosoShikibetsuTests

        <Fact>
        Public Sub TheGuideGetsEveryRangeOfTheOffice()
            Dim uc As New UserContextData() With {.JimushoID = "0001"}
            uc.Komonsaki.NaibuID = 1
            Dim expected = DirectCast(New ZaiYosoShikibetsuDac().SelectInfo("0001", 1), ZaiYosoShikibetsuData).M_ZaiYosoShikibetsu.Count

            Dim data = New ZaiFwYosoShikibetsuLogic().SelectInfoYosoShikibetsuData(uc)

            Assert.True(expected > 0)
            Assert.Equal(expected, data.M_ZaiYosoShikibetsu.Count)
        End Sub

    End Class

End Namespace
