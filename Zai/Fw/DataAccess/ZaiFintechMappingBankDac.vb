' Data access for M_ZaiFintechMappingBank. It reads a mapping's rows by office and NaibuID into a
' typed ZaiFintechMappingBankData dataset, inserts by bulk copy, updates through the base class,
' and deletes by the same two keys. Three count queries report how many rows of one mapping use a
' given bumon, a given kamoku, or a kamoku and hojo pair, returning the COUNT(*) value as an
' Integer. Every member picks the base helper overload by whether a connection is given,
' forwarding the caller's connection and transaction when it is.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports System.Data.SqlClient

Public Class ZaiFintechMappingBankDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed dataset class that
            ' GetZaiFintechMappingBankData creates.
            Return "ZaiFintechMappingBankData"
        End Get
    End Property

    ''' <summary>
    ''' 情報を取得する
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim params As New DacBase.ParameterCollection()

        Dim sql = ""
        sql &= "SELECT * "
        sql &= "FROM M_ZaiFintechMappingBank "
        ' Each fragment ends in a space so the concatenated clauses stay separated. Filtering on
        ' JimushoID and NaibuID limits the result to one mapping's rows.
        sql &= "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID "

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Without a connection the connectionless helper runs the query and fills the dataset
            ' produced by the factory delegate.
            Return Me.ExecSelect(sql, params, AddressOf GetZaiFintechMappingBankData, DataVersion)
        Else
            ' The caller's connection and transaction are forwarded, so the read joins that
            ' transaction.
            Return Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFintechMappingBankData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    Private Function GetZaiFintechMappingBankData() As DataSet

        Dim data As New ZaiFintechMappingBankData()
        ' Case-sensitive comparison applies to filters and constraints run later on this dataset,
        ' and every call returns a new instance.
        data.CaseSensitive = True
        Return data

    End Function

    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base bulk-copy path. Overrides means ZaiDacBase-typed callers reach it
        ' as well as interface callers.
        Return Me.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Arguments pass unchanged to the base update.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 削除
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim params As New DacBase.ParameterCollection
        ' The same collection goes to GetDeleteSQL to build the text and is then bound, so its
        ' names must match the generated placeholders.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return Me.ExecDelete(MyBase.GetDeleteSQL(New ZaiFintechMappingBankData(), params), params, DataVersion)
        Else
            ' The delete runs inside the caller's transaction when a connection is given, so it
            ' commits or rolls back with that work.
            Return Me.ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiFintechMappingBankData(), params), params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 部門情報存在チェック
    ''' </summary>
    Public Function SelectInfoChkBumon(ByVal jimushoID As String, _
                                       ByVal naibuID As Integer, _
                                       ByVal bumonNaibuID As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal dataVersion As Integer = 0) As Integer

        Dim params As New DacBase.ParameterCollection()
        Dim sql As New StringBuilder()

        ' COUNT(*) without GROUP BY always returns exactly one row, so a number comes back even
        ' when nothing matches. For example, no row using bumonNaibuID 5 gives 0, and one such row
        ' gives 1.
        sql.Append("SELECT COUNT(*) ")
        sql.Append("FROM M_ZaiFintechMappingBank ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND ")
        ' Only bumon is tested here; kamoku and hojo columns play no part in this count.
        sql.Append("BumonNaibuID = @BumonNaibuID ")
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@BumonNaibuID", bumonNaibuID)

        If con Is Nothing Then
            ' CInt narrows the scalar to Integer as Option Strict requires, and a row count fits
            ' that range.
            Return CInt(Me.ExecScalar(sql.ToString(), params, dataVersion))
        Else
            ' Counting on the caller's connection and transaction includes rows written earlier in
            ' that transaction.
            Return CInt(Me.ExecScalar(con, trans, sql.ToString(), params, dataVersion))
        End If

    End Function

    ''' <summary>
    ''' 科目情報存在チェック
    ''' </summary>
    Public Function SelectInfoChkKamoku(ByVal jimushoID As String, _
                                        ByVal naibuID As Integer, _
                                        ByVal kamokuNaibuID As Integer, _
                                        Optional ByVal con As SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0) As Integer

        Dim params As New DacBase.ParameterCollection()
        Dim sql As New StringBuilder()

        ' Same shape as the bumon check, but matched on KamokuNaibuID. For example, two rows of
        ' the mapping with kamokuNaibuID 10 give 2.
        sql.Append("SELECT COUNT(*) ")
        sql.Append("FROM M_ZaiFintechMappingBank ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND ")
        sql.Append("KamokuNaibuID = @KamokuNaibuID ")
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@KamokuNaibuID", kamokuNaibuID)

        If con Is Nothing Then
            ' Zero means no row of this mapping refers to the kamoku.
            Return CInt(Me.ExecScalar(sql.ToString(), params, dataVersion))
        Else
            Return CInt(Me.ExecScalar(con, trans, sql.ToString(), params, dataVersion))
        End If

    End Function

    ''' <summary>
    ''' 補助科目情報存在チェック
    ''' </summary>
    Public Function SelectInfoChkHojo(ByVal JimushoID As String, _
                                      ByVal naibuID As Integer, _
                                      ByVal kamokuNaibuID As Integer, _
                                      ByVal hojoNaibuID As Integer, _
                                      Optional ByVal con As SqlConnection = Nothing, _
                                      Optional ByVal trans As SqlTransaction = Nothing, _
                                      Optional ByVal dataVersion As Integer = 0) As Integer

        Dim params As New DacBase.ParameterCollection()
        Dim sql As New StringBuilder()

        sql.Append("SELECT COUNT(*) ")
        sql.Append("FROM M_ZaiFintechMappingBank ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND ")
        ' Both columns must match on one row, so a row with the kamoku but a different hojo is not
        ' counted. For example, with rows (10,1) and (10,2), kamoku 10 and hojo 1 give 1.
        sql.Append("(KamokuNaibuID = @KamokuNaibuID ")
        sql.Append("AND HojoNaibuID = @HojoNaibuID) ")
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@KamokuNaibuID", kamokuNaibuID)
        params.Add("@HojoNaibuID", hojoNaibuID)

        If con Is Nothing Then
            ' The result is the number of rows of this mapping holding the kamoku and hojo pair,
            ' and zero when none do.
            Return CInt(Me.ExecScalar(sql.ToString(), params, dataVersion))
        Else
            Return CInt(Me.ExecScalar(con, trans, sql.ToString(), params, dataVersion))
        End If

    End Function

End Class
