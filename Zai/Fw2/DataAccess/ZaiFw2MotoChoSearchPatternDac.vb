' Counts the rows in M_ZaiMotoChoSearchPattern that refer to a given department, subaccount pair
' or account, so a nonzero result shows the value is used by at least one search pattern. Each of
' the three functions builds a fixed, parameterised COUNT(*) query limited to one JimushoID and
' NaibuID. It then runs the query through the inherited ExecScalar, either on its own or on a
' connection and transaction the caller supplies. The functions share no state, and each call
' builds its own SQL text and parameter collection.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient

''' <summary>
''' 元帳検索パターンデータアクセスクラス
''' </summary>
Public Class ZaiFw2MotoChoSearchPatternDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiMotoChoSearchPatternDac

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
        selectSQL.Append("FROM M_ZaiMotoChoSearchPattern ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        selectSQL.Append("AND ( ")
        selectSQL.Append("BumonNaibuID = @BumonNaibuID ")
        selectSQL.Append("OR SearchBumonNaibuIDFrom = @BumonNaibuID ")
        selectSQL.Append("OR SearchBumonNaibuIDTo = @BumonNaibuID )")

        sqlParameterCollection.Add("@JimushoID", jimushoID)
        sqlParameterCollection.Add("@NaibuID", naibuID)
        sqlParameterCollection.Add("@BumonNaibuID", bumonNaibuID)

        ' A null con selects the ExecScalar overload that takes no connection. Otherwise the
        ' caller's connection and transaction are passed through, so the check can run inside the
        ' caller's transaction. COUNT(*) always yields one number for CInt to convert.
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
        selectSQL.Append("FROM M_ZaiMotoChoSearchPattern ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        ' The account and subaccount must match as a pair within the same column group. For (10,
        ' 3), a row with KamokuNaibuID 10 and HojoNaibuID 3 counts. A row with KamokuNaibuID 10
        ' but a 3 only in SearchHojoNaibuIDFrom does not.
        selectSQL.Append("AND ( ")
        selectSQL.Append("(KamokuNaibuID = @KamokuNaibuID ")
        selectSQL.Append("AND HojoNaibuID = @HojoNaibuID) ")
        selectSQL.Append("OR ")
        selectSQL.Append("(SearchKamokuNaibuIDFrom = @KamokuNaibuID ")
        selectSQL.Append("AND SearchHojoNaibuIDFrom = @HojoNaibuID) ")
        selectSQL.Append("OR ")
        selectSQL.Append("(SearchKamokuNaibuIDTo = @KamokuNaibuID ")
        selectSQL.Append("AND SearchHojoNaibuIDTo = @HojoNaibuID))")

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

    Public Function SelectInfoFw2MotoCho(ByVal jimushoID As String, _
                           ByVal naibuID As Integer, _
                           ByVal kamokuNaibuID As Integer, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As Integer


        Dim sqlParameterCollection As New ParameterCollection
        Dim selectSQL As New StringBuilder

        selectSQL.Append("SELECT COUNT(*) ")
        selectSQL.Append("FROM M_ZaiMotoChoSearchPattern ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        selectSQL.Append("AND ( ")
        ' Unlike the subaccount check, a match in any one of the three account columns is enough,
        ' whatever the subaccount columns hold.
        selectSQL.Append("KamokuNaibuID = @KamokuNaibuID ")
        selectSQL.Append("OR ")
        selectSQL.Append("SearchKamokuNaibuIDFrom = @KamokuNaibuID ")
        selectSQL.Append("OR ")
        selectSQL.Append("SearchKamokuNaibuIDTo = @KamokuNaibuID ) ")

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
