' Counts the rows of M_ZaiNikkiChoRenzokuSearchPattern, for one JimushoID and NaibuID, that name a
' given department, account and subaccount pair, or account in their From and To columns. A
' nonzero count means the value is used by a pattern. Each function appends a fixed, parameterised
' COUNT(*) statement and fills a fresh ParameterCollection. It hands both to the inherited
' ExecScalar, choosing the overload by whether a connection was supplied. The Kari and Kashi
' column sets are checked the same way, and no state is shared between calls.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient

''' <summary>
''' 日計表連続検索パターンデータアクセスクラス
''' </summary>
Public Class ZaiFw2NikkiChoRenzokuSearchPatternDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiNikkiChoRenzokuSearchPatternDac

#Region "データチェック用"
    Public Function SelectInfoFw2ChkBumon(ByVal jimushoID As String, _
                           ByVal naibuID As Integer, _
                           ByVal bumonNaibuID As Integer, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As Integer
        Dim sqlParameterCollection As New ParameterCollection
        Dim selectSQL As New StringBuilder

        selectSQL.Append("SELECT COUNT(*) ")
        selectSQL.Append("FROM M_ZaiNikkiChoRenzokuSearchPattern ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        selectSQL.Append("AND ( ")
        ' Only the two range ends are compared, by equality, so a department lying strictly inside
        ' a range is not counted. With BumonNaibuIDFrom 2 and BumonNaibuIDTo 8, bumonNaibuID 5
        ' gives 0 for that row, while 2 or 8 gives 1.
        selectSQL.Append("BumonNaibuIDFrom = @BumonNaibuIDFrom ")
        selectSQL.Append("OR BumonNaibuIDTo = @BumonNaibuIDTo )")

        sqlParameterCollection.Add("@JimushoID", jimushoID)
        sqlParameterCollection.Add("@NaibuID", naibuID)
        ' @BumonNaibuIDFrom and @BumonNaibuIDTo are separate parameters, but both carry the same
        ' bumonNaibuID.
        sqlParameterCollection.Add("@BumonNaibuIDFrom", bumonNaibuID)
        sqlParameterCollection.Add("@BumonNaibuIDTo", bumonNaibuID)

        ' A null con selects the ExecScalar overload that takes no connection. Otherwise the
        ' caller's connection and transaction are reused, and CInt converts the COUNT(*) result.
        If con Is Nothing Then
            Return CInt(ExecScalar(selectSQL.ToString(), sqlParameterCollection, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, selectSQL.ToString(), sqlParameterCollection, dataVersion))
        End If
    End Function

    Public Function SelectInfoFw2ChkHojo(ByVal jimushoID As String, _
                           ByVal naibuID As Integer, _
                           ByVal kamokuNaibuID As Integer, _
                           ByVal hojoNaibuID As Integer, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As Integer


        Dim sqlParameterCollection As New ParameterCollection
        Dim selectSQL As New StringBuilder

        selectSQL.Append("SELECT COUNT(*) ")
        selectSQL.Append("FROM M_ZaiNikkiChoRenzokuSearchPattern ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        selectSQL.Append("AND ( ")
        ' Four column groups are tested: Kari and Kashi, each at From and To. The account and
        ' subaccount must match together inside one group. So (10, 3) counts a row with
        ' KariKamokuNaibuIDTo 10 and KariHojoNaibuIDTo 3, but not a row with KariKamokuNaibuIDTo
        ' 10 and KashiHojoNaibuIDTo 3.
        selectSQL.Append("(KariKamokuNaibuIDFrom = @KamokuNaibuID ")
        selectSQL.Append("AND KariHojoNaibuIDFrom = @HojoNaibuID) ")
        selectSQL.Append("OR ")
        selectSQL.Append("(KariKamokuNaibuIDTo = @KamokuNaibuID ")
        selectSQL.Append("AND KariHojoNaibuIDTo = @HojoNaibuID) ")
        selectSQL.Append("OR ")
        selectSQL.Append("(KashiKamokuNaibuIDFrom = @KamokuNaibuID ")
        selectSQL.Append("AND KashiHojoNaibuIDFrom = @HojoNaibuID) ")
        selectSQL.Append("OR ")
        selectSQL.Append("(KashiKamokuNaibuIDTo = @KamokuNaibuID ")
        selectSQL.Append("AND KashiHojoNaibuIDTo = @HojoNaibuID))")

        sqlParameterCollection.Add("@JimushoID", jimushoID)
        sqlParameterCollection.Add("@NaibuID", naibuID)
        sqlParameterCollection.Add("@KamokuNaibuID", kamokuNaibuID)
        sqlParameterCollection.Add("@HojoNaibuID", hojoNaibuID)


        If con Is Nothing Then
            Return CInt(ExecScalar(selectSQL.ToString(), sqlParameterCollection, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, selectSQL.ToString(), sqlParameterCollection, dataVersion))
        End If
    End Function

    Public Function SelectInfoFw2NikkiCho(ByVal jimushoID As String, _
                           ByVal naibuID As Integer, _
                           ByVal kamokuNaibuID As Integer, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As Integer


        Dim sqlParameterCollection As New ParameterCollection
        Dim selectSQL As New StringBuilder

        selectSQL.Append("SELECT COUNT(*) ")
        selectSQL.Append("FROM M_ZaiNikkiChoRenzokuSearchPattern ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        selectSQL.Append("AND ( ")
        ' A match on any of the four account range ends is enough. The subaccount columns are
        ' ignored here, and a row matching several ends is still counted once.
        selectSQL.Append("KariKamokuNaibuIDFrom = @KamokuNaibuID ")
        selectSQL.Append("OR ")
        selectSQL.Append("KariKamokuNaibuIDTo = @KamokuNaibuID ")
        selectSQL.Append("OR ")
        selectSQL.Append("KashiKamokuNaibuIDFrom = @KamokuNaibuID ")
        selectSQL.Append("OR ")
        selectSQL.Append("KashiKamokuNaibuIDTo = @KamokuNaibuID ) ")

        sqlParameterCollection.Add("@JimushoID", jimushoID)
        sqlParameterCollection.Add("@NaibuID", naibuID)
        sqlParameterCollection.Add("@KamokuNaibuID", kamokuNaibuID)

        If con Is Nothing Then
            Return CInt(ExecScalar(selectSQL.ToString(), sqlParameterCollection, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, selectSQL.ToString(), sqlParameterCollection, dataVersion))
        End If
    End Function

#End Region

End Class
