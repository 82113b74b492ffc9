' Two tests pass ZaiFwColorSearchShijiData.SetValue a colour-setting DataSet and read its
' properties back. The first test's set has no rows. The second test's set holds one row built by
' Filled, so only the columns the test sets differ from plain values.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' ZaiFwColorSearchShijiData.SetValue (042 ZaiFwColorSearchShijiData.vb): no colour setting gives
    ''' the default colours; a stored setting is taken from its first row, an empty tax-category
    ''' bound becoming -1.
    ''' </summary>
    Public Class ColorSearchShijiTests

        <Fact>
        Public Sub MissingSettingGivesTheDefaults()
            Dim shiji As New ZaiFwColorSearchShijiData()
            ' A newly constructed ZaiColorDisplaySettingData has an empty table, which is the case
            ' with no setting.
            shiji.SetValue(New ZaiColorDisplaySettingData())
            Assert.Equal({34, 34}, {shiji.ColorKazeiKbnFrom, shiji.ColorKazeiKbnTo})
            Assert.Equal({255, 210, 210}, {shiji.BackColorRed, shiji.BackColorGreen, shiji.BackColorBlue})
            Assert.Equal({255, 192, 128}, {shiji.KeigenZeiBackColorRed, shiji.KeigenZeiBackColorGreen, shiji.KeigenZeiBackColorBlue})
            Assert.True(shiji.KeigenZeiColorDisplayKbn)
        End Sub

        <Fact>
        Public Sub StoredSettingIsTakenWithEmptyBoundsAsMinusOne()
            Dim ds As New ZaiColorDisplaySettingData()
            ' Filled gives every column an empty string, False, zero or one fixed date. The only
            ' DBNull is therefore the one SetKazeiKbnFromNull writes.
            Dim row = Filled(Of ZaiColorDisplaySettingData.M_ZaiColorDisplaySettingRow)(ds.M_ZaiColorDisplaySetting)
            row.InputKbn = "2"
            ' This DBNull lower bound is what the -1 in the bounds assertion below checks.
            row.SetKazeiKbnFromNull()
            row.KazeiKbnTo = 40
            row.BackColorGreen = 7
            row.KeigenZeiBackColorBlue = 9
            ds.M_ZaiColorDisplaySetting.AddM_ZaiColorDisplaySettingRow(row)

            Dim shiji As New ZaiFwColorSearchShijiData()
            shiji.SetValue(ds)
            Assert.Equal("2", shiji.ColorInputKbn)
            Assert.Equal({-1, 40}, {shiji.ColorKazeiKbnFrom, shiji.ColorKazeiKbnTo})
            Assert.Equal(7, shiji.BackColorGreen)
            Assert.Equal(9, shiji.KeigenZeiBackColorBlue)
        End Sub

    End Class

End Namespace
