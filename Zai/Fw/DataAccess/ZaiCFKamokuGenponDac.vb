' Reads and deletes rows of the M_ZaiCFKamokuGenpon table, either by office ID alone or by the key
' JimushoID, KamokuTaikeiID and CFKamokuNaibuID, and hands inserts and updates to the ZaiDacBase
' implementations. Each query is built as text with @-placeholders, and its values go into a
' DacBase.ParameterCollection. The statement then runs through ExecSelect or ExecDelete, and the
' overload depends on whether the caller passed a connection. Both selects fill the typed dataset
' produced by GetZaiCFKamokuGenponSet, so they share that factory and its case-sensitive setting.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>管理会計 財務会計科目（原本）マスタ</summary>
Public Class ZaiCFKamokuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>データセットID</summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This string spells the name of the typed DataSet class that GetZaiCFKamokuGenponSet
            ' builds, so renaming that class does not change what callers of ZaiDacInterface see
            ' here unless this literal is edited too.
            Return "ZaiCFKamokuGenponData"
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
        ' Every fragment ends with a space so the joined text keeps its tokens apart; without the
        ' space here the statement would read "M_ZaiCFKamokuGenponwhere" and fail to parse.
        sql &= "FROM M_ZaiCFKamokuGenpon "
        ' The WHERE clause uses JimushoID alone, so the result holds every row of the table stored
        ' under that office ID.
        sql &= "where JimushoID = @JimushoID "
        sql &= "ORDER BY "
        ' Every returned row carries the same JimushoID, so this ORDER BY does not decide the
        ' order of rows among themselves.
        sql &= "JimushoID"

        ' The name must match the @JimushoID placeholder exactly; the value travels as a
        ' parameter, so quotes or other characters in the ID never become part of the SQL text.
        prms.Add("@JimushoID", JimushoID)

        ' With no connection, the overload without con and trans runs. Otherwise the caller's
        ' connection and transaction are passed through (trans may still be Nothing), so the
        ' select runs on the caller's connection. DataVersion goes on unchanged in both branches.
        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuGenponSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuGenponSet), DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This lookup is not part of ZaiDacInterface, so code that holds only the interface reaches
    ''' the two-argument overload instead.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal KamokuTaikeiID As Integer, _
                              ByVal CFKamokuNaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM M_ZaiCFKamokuGenpon "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "KamokuTaikeiID = @KamokuTaikeiID "
        sql &= "AND "
        ' The conditions are joined by AND, so a row must match all three values; for example,
        ' office "A", KamokuTaikeiID 1 and CFKamokuNaibuID 5 does not return a row whose
        ' CFKamokuNaibuID is 6.
        sql &= "CFKamokuNaibuID = @CFKamokuNaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "KamokuTaikeiID, "
        sql &= "CFKamokuNaibuID"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@KamokuTaikeiID", KamokuTaikeiID)
        ' The three names added here must stay in step with the three placeholders above; a
        ' renamed placeholder without a matching Add leaves that placeholder unbound.
        prms.Add("@CFKamokuNaibuID", CFKamokuNaibuID)

        If con Is Nothing Then
            'データセットを返す()
            Return Me.ExecSelect(sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuGenponSet), DataVersion)
        Else
            'データセットを返す()
            Return Me.ExecSelect(con, trans, sql, prms, New GetDataSet(AddressOf GetZaiCFKamokuGenponSet), DataVersion)
        End If

    End Function


    ''' <summary>管理会計 財務会計科目（原本） データセットを返します．</summary>
    ''' <returns>管理会計 財務会計科目（原本） データセット</returns>
    Private Function GetZaiCFKamokuGenponSet() As DataSet

        ' Each invocation of this factory yields a separate typed instance, which ExecSelect
        ' receives through the GetDataSet delegate.
        Dim data As New ZaiCFKamokuGenponData

        ' CaseSensitive makes string comparisons inside the DataSet distinguish case, so "abc" and
        ' "ABC" are different values there. This covers DataTable.Select filters, Find on keys and
        ' unique constraints. Comparisons done by the database are not affected.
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

        ' Every argument, including UserID with its empty-string default, goes straight to the
        ' base InsertInfo.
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

        ' Updates likewise pass every argument to the base UpdateInfo without change.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKamokuGenpon "
        ' Only JimushoID is in the WHERE clause, so one call removes every row stored under that
        ' office ID; the parentheses only group the condition.
        sql &= "WHERE (JimushoID = @JimushoID) "
        prms.Add("@JimushoID", JimushoID)

        ' The connection choice mirrors the selects: a supplied con and trans make the delete run
        ' inside the caller's connection and transaction.
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' This delete is outside ZaiDacInterface and matches only rows with the full three-column key,
    ''' so it narrows the office-wide delete above to the same key that the three-key SelectInfo
    ''' reads.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal KamokuTaikeiID As Integer, _
                                ByVal CFKamokuNaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer


        Dim prms As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiCFKamokuGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(KamokuTaikeiID = @KamokuTaikeiID) "
        sql &= "AND "
        ' The closing fragment may keep its trailing space, because nothing is appended after it.
        sql &= "(CFKamokuNaibuID = @CFKamokuNaibuID) "
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@KamokuTaikeiID", KamokuTaikeiID)
        prms.Add("@CFKamokuNaibuID", CFKamokuNaibuID)

        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function


End Class
