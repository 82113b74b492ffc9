Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' The project's typed rows read through NullReplace (e.g. 042 ZaiKanjoKamokuData.Designer.vb):
    ''' a DBNull column reads as the empty value of its type instead of throwing.
    ''' </summary>
    Public Class NullRowValueTests

        <Fact>
        Public Sub DbNullReadsAsTheEmptyValue()
            Dim row = New ZaiKanjoKamokuData().M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow()
            Assert.Equal("", row.ShiyoKbn)
            Assert.Equal(0, row.KamokuCode)
            Assert.False(row.KubunHenkoKbn)
        End Sub

    End Class

End Namespace
