Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' The voucher renumbering of mnuSpNumbering (ZaiSpNumberingBusinessLogic.Numbering, 059, over 037's
    ''' UP_ZaiSpSetSiwakeNumbering): the screen passes the months of its month editors, and only the vouchers of those
    ''' months get new numbers, from the start number.
    ''' </summary>
    <Collection("Database")>
    Public Class D2SpNumberingTests

        Private Const JimushoID As String = "0001"

        ''' <summary>
        ''' Months 4-4 of the seeded April year renumber April's two vouchers (from 1, in entry order) and leave July's voucher as it was.
        ''' The vouchers (keys 9271-9273, on the seeded accounts 1 and 5) are written through the program's DAC and removed
        ''' at the end.
        ''' </summary>
        <Fact>
        Public Sub OnlyTheVouchersOfTheMonthsAskedAreRenumbered()
            Dim shiwake As New ZaiShiwakeDenpyoData()
            For Each v As Object() In New Object()() {New Object() {9271, #4/10/2026#, 1}, New Object() {9272, #4/20/2026#, 2}, New Object() {9273, #7/10/2026#, 3}}
                Dim row As DataRow = shiwake.M_ZaiShiwakeDenpyo.NewRow()
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("SerialNumber") = v(0)
                row("DenpyoNumber") = 900 + CInt(v(2))
                row("InputSortNumber") = v(2)
                row("DeleteKbn") = False
                row("KessanKbn") = "0"
                row("DenpyoDate") = v(1)
                row("KariKamokuNaibuID") = 1
                row("KariHojoNaibuID") = 0
                row("KashiKamokuNaibuID") = 5
                row("KashiHojoNaibuID") = 0
                row("Kingaku") = 1000D
                shiwake.M_ZaiShiwakeDenpyo.Rows.Add(row)
            Next
            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = 1
            Assert.Equal(3, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))
            Try
                Call New ZaiSpNumberingBusinessLogic().Numbering(context, "1", 4, 4, "0", "0", 1)

                Dim numbers = New Integer() {9271, 9272, 9273}.Select(
                    Function(s) CType(New ZaiShiwakeDenpyoDac().SelectInfo(JimushoID, 1, s), ZaiShiwakeDenpyoData).M_ZaiShiwakeDenpyo(0).DenpyoNumber).ToArray()
                ' Other April vouchers of the client (other tests') share the numbering, so April's two come next to each other.
                Assert.Equal(903, numbers(2))
                Assert.True(numbers(0) < 900 AndAlso numbers(1) = numbers(0) + 1, String.Join(",", numbers))
            Finally
                For Each s As Integer In {9271, 9272, 9273}
                    Call New ZaiShiwakeDenpyoDac().DeleteInfo(JimushoID, 1, s)
                Next
            End Try
        End Sub

    End Class

End Namespace
