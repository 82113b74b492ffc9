Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' ZaiFwTsukisuExpansionData.Copy (042 ZaiFwTsukisuExpansionData.vb): the copy carries its own
    ''' copy of the month-expansion set, and a missing set stays missing.
    ''' </summary>
    Public Class TsukisuExpansionCopyTests

        <Fact>
        Public Sub CopyHoldsAnIndependentSet()
            Dim source As New ZaiFwTsukisuExpansionData() With {.ShiwakeInputKaishiTsuki = 4}
            source.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Rows.Add(Filled(Of DataRow)(source.TsukisuExpansionDs.C_ZaiTsukisuExpansion))

            Dim copy = source.Copy()
            Assert.Equal(4, copy.ShiwakeInputKaishiTsuki)
            Assert.NotSame(source.TsukisuExpansionDs, copy.TsukisuExpansionDs)
            Assert.Equal(1, copy.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Rows.Count)

            source.TsukisuExpansionDs = Nothing
            Assert.Null(source.Copy().TsukisuExpansionDs)
        End Sub

    End Class

End Namespace
