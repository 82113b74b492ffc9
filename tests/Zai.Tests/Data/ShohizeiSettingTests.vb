' Builds ZaiShohizeiSetting from a current client row, a basic-info row and an early row, each
' made with Filled. Their text columns are tagged "current" or "early", so the assertions can tell
' which source a value came from. GetShohizeiSetting is queried on both sides of the fixed
' ApplyDate. ShohizeiInfo is also built directly to check the exemption rule alone.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' ZaiShohizeiSetting (042 ZaiShohizeiSetting.vb): the tax settings of a date come from the early
    ''' (pre-change) row before its ApplyDate and from the client's current settings from it on; the
    ''' early row overlays the current one, wholly only when the tax class changed to a taxed one; a
    ''' business is exempt when its class is "0" and the exempt calculation is off.
    ''' </summary>
    Public Class ShohizeiSettingTests

        Private Shared ReadOnly ApplyDate As New Date(2019, 10, 1)

        ''' <summary>
        ''' KazeiKbn is an Integer on the client row, yet the setting reads it back as a string, for
        ''' example 2 as "2".
        ''' </summary>
        Private Shared Function Komonsaki(ByVal kazeiKbn As Integer) As CmmKomonsakiInfoData
            Dim ds As New CmmKomonsakiInfoData()
            Dim row = Filled(Of CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow)(ds.M_CmmKomonsakiInfo)
            row.KazeiKbn = kazeiKbn
            row.JigyoName1 = "current"
            ds.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            Return ds
        End Function

        Private Shared Function Basic(ByVal menzeiCalc As Boolean) As ZaiBasicInfoData
            Dim ds As New ZaiBasicInfoData()
            Dim row = Filled(Of ZaiBasicInfoData.M_ZaiBasicInfoRow)(ds.M_ZaiBasicInfo)
            row.MenzeiShohizeiCalcKbn = menzeiCalc
            row.ShohizeiCalcMethodKbn = "current"
            ds.M_ZaiBasicInfo.AddM_ZaiBasicInfoRow(row)
            Return ds
        End Function

        Private Shared Function Early(ByVal kazeiKbn As String, ByVal menzeiCalc As Boolean) As CmmKomonsakiEarlyShohizeiInfoData
            Dim ds As New CmmKomonsakiEarlyShohizeiInfoData()
            Dim row = Filled(Of CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow)(ds.M_CmmKomonsakiEarlyShohizeiInfo)
            row.ApplyDate = ApplyDate
            row.KazeiKbn = kazeiKbn
            row.MenzeiShohizeiCalcKbn = menzeiCalc
            row.JigyoName1 = "early"
            row.ShohizeiCalcMethodKbn = "early"
            ds.M_CmmKomonsakiEarlyShohizeiInfo.AddM_CmmKomonsakiEarlyShohizeiInfoRow(row)
            Return ds
        End Function

        <Fact>
        Public Sub EarlySettingsHoldBeforeTheApplyDateOnly()
            Dim setting As New ZaiShohizeiSetting(Komonsaki(2), Basic(False), Early("1", False))
            ' One second before ApplyDate still takes the early row, and ApplyDate itself takes
            ' the current one. The early period therefore ends just before ApplyDate.
            Assert.Equal("1", setting.GetShohizeiSetting(ApplyDate.AddSeconds(-1)).KazeiKbn)
            Assert.Equal("2", setting.GetShohizeiSetting(ApplyDate).KazeiKbn)

            ' With an empty early set, every date, even five years back, takes the current
            ' settings.
            Dim noEarly As New ZaiShohizeiSetting(Komonsaki(2), Basic(False), New CmmKomonsakiEarlyShohizeiInfoData())
            Assert.Equal("2", noEarly.GetShohizeiSetting(ApplyDate.AddYears(-5)).KazeiKbn)
        End Sub

        ''' <summary>
        ''' The early row's KazeiKbn and calculation method are used in every case. JigyoName1 comes
        ''' from the early row only when the class changes from 2 to 1. Exemption uses the early
        ''' row's exemption flag, which is False. That is why early class "0" is exempt even though
        ''' Basic has the flag True.
        ''' </summary>
        <Theory>
        <InlineData(2, "2", "current", False)>
        <InlineData(2, "1", "early", False)>
        <InlineData(2, "0", "current", True)>
        Public Sub EarlyRowOverlaysTheCurrentSettings(ByVal currentKbn As Integer, ByVal earlyKbn As String, ByVal jigyoName As String, ByVal menzei As Boolean)
            Dim info = New ZaiShohizeiSetting(Komonsaki(currentKbn), Basic(True), Early(earlyKbn, False)).GetShohizeiSetting(ApplyDate.AddDays(-1))
            Assert.Equal(earlyKbn, info.KazeiKbn)
            Assert.Equal("early", info.ShohizeiCalcMethodKbn)
            Assert.Equal(jigyoName, info.JigyoName1)
            Assert.Equal(menzei, info.IsMenzei)
        End Sub

        ''' <summary>
        ''' Only class 0 with the exempt calculation off is exempt. Turning the calculation on, or
        ''' using class 2, gives not exempt.
        ''' </summary>
        <Theory>
        <InlineData(0, False, True)>
        <InlineData(0, True, False)>
        <InlineData(2, False, False)>
        Public Sub ExemptWhenClassZeroWithoutExemptCalculation(ByVal kazeiKbn As Integer, ByVal menzeiCalc As Boolean, ByVal expected As Boolean)
            Assert.Equal(expected, New ZaiShohizeiSetting.ShohizeiInfo(Komonsaki(kazeiKbn), Basic(menzeiCalc)).IsMenzei)
        End Sub

    End Class

End Namespace
