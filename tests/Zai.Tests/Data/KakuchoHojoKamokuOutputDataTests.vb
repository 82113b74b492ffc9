Imports Jalnorex.Ixvorio.Zai.Ms.Data

Namespace Data

    ''' <summary>
    ''' CZaiKakuchoHojoKamokuOutputData (082): the add-row method with every column's value adds the row, the rent
    ''' period's start and end kept as dates.
    ''' </summary>
    Public Class KakuchoHojoKamokuOutputDataTests

        <Fact>
        Public Sub RowWithRentPeriodIsAdded()
            Dim table = New CZaiKakuchoHojoKamokuOutputData().C_ZaiKakuchoHojoKamokuOutput
            Dim row = table.AddC_ZaiKakuchoHojoKamokuOutputRow("1", 18, 2, 1, "【131", "普通預金", "001", "テスト補助",
                "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
                "SHINJUKU 1", "YAMADA", "SHIBUYA 2", #4/1/2024#, #3/31/2025#, "OFFICE")

            Assert.Equal(1, table.Rows.Count)
            Assert.Equal(#4/1/2024#, row.ChidaiYachinFromTaishoKikan)
            Assert.Equal(#3/31/2025#, row.ChidaiYachinToTaishoKikan)
            Assert.Equal("OFFICE", row.ChidaiYachinTekiyo)
        End Sub

    End Class

End Namespace
