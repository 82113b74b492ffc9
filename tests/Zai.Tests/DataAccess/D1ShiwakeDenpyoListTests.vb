' Runs against the Pap05DB database. Each test inserts voucher rows straight into
' M_ZaiShiwakeDenpyo for office 0001 and NaibuID 1 under two fixed serials. It then asks
' ZaiSwSuitochoInputLogicGW for a list, and deletes both serials in Finally whatever the outcome.
' NewContext reads the office's basic info through ZaiBasicInfoDac and hands it, with the context,
' to each gateway call.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Namespace DataAccess

    ''' <summary>
    ''' The voucher list of the journal, cash-book and ledger entry screens (044 ZaiSwSuitochoInputLogicGW ->
    ''' 024 ZaiFw2ShiwakeDenpyoDac.SelectInfoFw2ZaiTannitsuInfo and its query GetShiwakeDenpyo.sql): the client's
    ''' vouchers of the year, with their month (13 for a settlement voucher) and account codes and names. A reload
    ''' after a row version gives only the vouchers written after it. The vouchers are deleted at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class D1ShiwakeDenpyoListTests

        ''' <summary>
        ''' These are the two test serials. The assertions pick rows by them, and Delete removes
        ''' only these.
        ''' </summary>
        Private Const Normal As Integer = 99111
        Private Const Kessan As Integer = 99112

        <Fact>
        Public Sub TheYearsVouchersComeWithTheirMonthAndAccounts()
            Dim uc As UserContext = NewContext()
            Try
                ' KessanKbn "0" gives the voucher its calendar month 5, which is Tsukisu 2 of the
                ' year requested below. KessanKbn "2" marks the settlement voucher, whose month
                ' and Tsukisu both read 13.
                Insert(Normal, "0", New Date(2026, 5, 10))
                Insert(Kessan, "2", New Date(2027, 3, 31))

                ' The requested range runs from the first to the last day of the fiscal year, so
                ' both inserted dates fall inside it.
                Dim list As CZaiTannitsuInfoData = New ZaiSwSuitochoInputLogicGW().GetShiwakeListBySerialNumber(
                    uc.Context, New Date(2026, 4, 1), New Date(2027, 3, 31), 0, uc.BasicInfo, Nothing)

                Dim n = list.C_ZaiTannitsuInfo.Single(Function(r) r.SerialNumber = Normal)
                Assert.Equal(2, n.Tsukisu)
                Assert.Equal(5, n.DenpyoMonth)
                ' Only the account's internal ID 1 is inserted, so the code and name come from
                ' account data the database already holds.
                Assert.Equal(111, n.KariKamokuCode)
                Assert.Equal("現金", n.KariKamokuName)
                Dim k = list.C_ZaiTannitsuInfo.Single(Function(r) r.SerialNumber = Kessan)
                Assert.Equal(13, k.Tsukisu)
                Assert.Equal(13, k.DenpyoMonth)
            Finally
                ' Delete runs even when an assertion fails, so the next run can insert the same
                ' serials again.
                Delete()
            End Try
        End Sub

        <Fact>
        Public Sub AReloadGivesOnlyTheVouchersWrittenAfterTheVersion()
            Dim uc As UserContext = NewContext()
            Try
                Insert(Normal, "0", New Date(2026, 5, 10))
                ' The first voucher's row version is read right after its insert, so only the
                ' second insert is newer than it.
                Dim version As Byte() = Nothing
                Using con As SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    Using cmd As New SqlCommand("SELECT RowVersion FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @s", con)
                        cmd.Parameters.AddWithValue("@s", Normal)
                        ' The row version comes back as a byte array.
                        version = DirectCast(cmd.ExecuteScalar(), Byte())
                    End Using
                End Using
                Insert(Kessan, "0", New Date(2026, 6, 1))

                ' The version is passed as a hexadecimal literal with BitConverter's dashes
                ' removed. For example, bytes 00 00 07 D1 become 0x000007D1.
                Dim list As CZaiTannitsuInfoData = New ZaiSwSuitochoInputLogicGW().GetUpdateShiwakeList(
                    uc.Context, New Date(2026, 4, 1), New Date(2027, 3, 31), 0, uc.BasicInfo, "0x" & BitConverter.ToString(version).Replace("-", ""))

                ' Other vouchers newer than the version may also come back, so only the two test
                ' serials are kept before comparing.
                Assert.Equal({Kessan}, list.C_ZaiTannitsuInfo.Select(Function(r) r.SerialNumber).Where(Function(s) s = Normal OrElse s = Kessan).ToArray())
            Finally
                Delete()
            End Try
        End Sub

        ''' <summary>
        ''' Holds the context and basic info that both gateway calls take.
        ''' </summary>
        Private Class UserContext
            Public Context As UserContextData
            Public BasicInfo As ZaiBasicInfoData
        End Class

        Private Shared Function NewContext() As UserContext
            Dim uc As New UserContextData() With {.JimushoID = "0001"}
            uc.Komonsaki.NaibuID = 1
            Return New UserContext() With {.Context = uc, .BasicInfo = DirectCast(New ZaiBasicInfoDac().SelectInfo("0001", 1), ZaiBasicInfoData)}
        End Function

        Private Shared Sub Insert(ByVal serial As Integer, ByVal kessanKbn As String, ByVal denpyoDate As Date)
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                ' Each voucher has deletion class 0 and a balanced 1000 on debit account 1 and
                ' credit account 5. Only the serial, settlement class and date vary.
                Using cmd As New SqlCommand("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @s, 0, @k, @d, 1, 1000, 5, 1000, 1000)", con)
                    cmd.Parameters.AddWithValue("@s", serial)
                    cmd.Parameters.AddWithValue("@k", kessanKbn)
                    cmd.Parameters.AddWithValue("@d", denpyoDate)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Sub Delete()
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                ' One statement removes both serials, whether or not each one was inserted.
                Using cmd As New SqlCommand("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@a, @b)", con)
                    cmd.Parameters.AddWithValue("@a", Normal)
                    cmd.Parameters.AddWithValue("@b", Kessan)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
