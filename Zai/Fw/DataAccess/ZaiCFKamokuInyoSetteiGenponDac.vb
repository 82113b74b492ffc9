' Reads and deletes rows of the M_ZaiCFKamokuInyoSetteiGenpon table, and hands inserts and updates
' to the base InsertInfo and UpdateInfo. The two interface methods filter differently: the
' two-argument select matches on JimushoID alone, while the two-argument delete matches on
' JimushoID and NaibuID. The four-argument select and delete both use the key JimushoID,
' KamokuTaikeiID, CFKamokuNaibuID and Renban. Each method builds parameterized text and runs it
' through ExecSelect or ExecDelete, with or without the caller's connection. Selects fill a
' case-sensitive ZaiCFKamokuInyoSetteiGenponData.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>管理会計 科目要素設定（原本） データアクセスクラス</summary>
Public Class ZaiCFKamokuInyoSetteiGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string names the typed DataSet class built in GetZaiCFKamokuInyoSetteiGenponSet
            ' and is not derived from it, so both must be changed together.
            Return "ZaiCFKamokuInyoSetteiGenponData"
 End Get
  End Property


    ''' <summary>
    ''' 指定した Query キーで該当データを取得します．
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>該当データのデータセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKamokuInyoSetteiGenpon "
        ' Only JimushoID is filtered, so the result contains every row of the table for that
        ' office ID.
        sql &= "where JimushoID = @JimushoID "
        sql &= "ORDER BY "
        ' The only sort column equals the filtered value on every row, so the order among returned
        ' rows is not fixed by this clause.
        sql &= "JimushoID"

        prms.Add("@JimushoID", JimushoID)

        ' With no connection, the overload without con and trans runs. Otherwise the caller's
        ' connection and transaction are passed through, and DataVersion is forwarded in both
        ' cases.
        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiGenponSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiGenponSet), DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This overload keys on KamokuTaikeiID rather than NaibuID, unlike the matching overload in
    ''' ZaiCFKamokuInyoSetteiDac. It is not part of ZaiDacInterface.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal KamokuTaikeiID As Integer, _
                              ByVal CFKamokuNaibuID As Integer, _
                              ByVal Renban As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKamokuInyoSetteiGenpon "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "KamokuTaikeiID = @KamokuTaikeiID "
        sql &= "AND "
        sql &= "CFKamokuNaibuID = @CFKamokuNaibuID "
        sql &= "AND "
        ' All four conditions are joined by AND; for example, KamokuTaikeiID 1, CFKamokuNaibuID 4
        ' and Renban 2 returns only rows with exactly those values for the office.
        sql &= "Renban = @Renban "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "KamokuTaikeiID, "
        sql &= "CFKamokuNaibuID, "
        sql &= "Renban"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@KamokuTaikeiID", KamokuTaikeiID)
        prms.Add("@CFKamokuNaibuID", CFKamokuNaibuID)
        ' The names added here must match the four placeholders letter for letter, including the @
        ' sign.
        prms.Add("@Renban", Renban)

        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiGenponSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuInyoSetteiGenponSet), DataVersion)
        End If

    End Function


    ''' <summary>管理会計 科目要素設定（原本） データセットを返します．</summary>
    ''' <returns>管理会計 科目要素設定（原本） データセット</returns>
    Private Function GetZaiCFKamokuInyoSetteiGenponSet() As DataSet

        ' Each call builds a separate typed instance, which reaches ExecSelect through the
        ' GetDataSet delegate.
        Dim data As New ZaiCFKamokuInyoSetteiGenponData

        ' CaseSensitive makes string comparisons in this DataSet's Select filters, key lookups and
        ' constraints tell "abc" from "ABC"; the database's own comparisons are not affected.
        data.CaseSensitive = True

        Return data

    End Function


    ''' <summary>
    ''' 新しい行を挿入します．
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Unlike ZaiCFKamokuInyoSetteiDac, this class inserts through the base InsertInfo, not
        ' InsertInfoBulkCopy, forwarding every argument unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' 更新します．
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Updates are passed to the base UpdateInfo with every argument as received.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKamokuInyoSetteiGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        ' This delete adds NaibuID to the office filter, so it removes fewer rows than the
        ' two-argument select in this class returns for the same office ID.
        sql &= "(NaibuID = @NaibuID)"
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' A supplied con makes the delete run on the caller's connection and transaction;
        ' otherwise the overload without them is used.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This overload is outside ZaiDacInterface and targets the same four-column key that the
    ''' four-argument SelectInfo reads.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal KamokuTaikeiID As Integer, _
                                ByVal CFKamokuNaibuID As Integer, _
                                ByVal Renban As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKamokuInyoSetteiGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(KamokuTaikeiID = @KamokuTaikeiID) "
        sql &= "AND "
        sql &= "(CFKamokuNaibuID = @CFKamokuNaibuID) "
        sql &= "AND "
        ' The closing condition has no trailing space, which is fine because nothing follows it.
        sql &= "(Renban = @Renban)"
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@KamokuTaikeiID", KamokuTaikeiID)
        prms.Add("@CFKamokuNaibuID", CFKamokuNaibuID)
        prms.Add("@Renban", Renban)

        ' Both branches return the Integer from ExecDelete and forward DataVersion unchanged.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


End Class
