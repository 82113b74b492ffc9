' Reads and deletes rows of M_ZaiCFChoseiKamokuGenpon, either for a whole JimushoID or for one
' JimushoID, KamokuTaikeiID, ChoseiInputKbn and ChoseiKamokuNaibuID combination. Inserts and
' updates go straight to ZaiDacBase. The query methods follow one pattern: fixed SQL text, values
' bound through a DacBase.ParameterCollection, and an ExecSelect or ExecDelete overload chosen by
' whether the caller supplied a connection. Selects hand ExecSelect GetCFChoseiKamokuGenponSet to
' create a fresh case-sensitive ZaiCFChoseiKamokuGenponData. The narrow key here uses
' KamokuTaikeiID where ZaiCFChoseiKamokuDac uses NaibuID.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 諸費用調整科目（原本）のデータアクセス層
''' </summary>
''' <remarks>M_ZaiCFChoseiKamokuGenpon をアクセス</remarks>
Public Class ZaiCFChoseiKamokuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    '------------------------------------------------------------
    ' Property
    '------------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String _
                            Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
        Get
            ' The text equals the name of the typed DataSet class, ZaiCFChoseiKamokuGenponData,
            ' that GetCFChoseiKamokuGenponSet creates.
            Return "ZaiCFChoseiKamokuGenponData"
        End Get
    End Property

    '------------------------------------------------------------
    ' Method
    '------------------------------------------------------------
    ''' <summary>
    ''' 調整科目原本テーブルから情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>調整科目原本テーブル(M_ZaiCFChoseiKamokuGenpon)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
                            Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo

        ' The query filters on JimushoID alone, so the result holds every row for that JimushoID
        ' whatever NaibuID is passed; NaibuID 1 and NaibuID 2 give the same rows.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamokuGenpon "
        SQL += "where JimushoID = @JimushoID "
        ' Sorting by the one column the WHERE clause fixes leaves the order of the returned rows
        ' to the database.
        SQL += "ORDER BY "
        SQL += "JimushoID"
        pc.Add("@JimushoID", JimushoID)
        ' If con is Nothing, the self-contained ExecSelect overload runs; otherwise the query
        ' joins the caller's con and trans, with trans passed on even if Nothing.
        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetCFChoseiKamokuGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetCFChoseiKamokuGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 調整科目原本テーブルから情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>調整科目原本テーブル(M_ZaiCFChoseiKamokuGenpon)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' For example, JimushoID "J1", KamokuTaikeiID 2, ChoseiInputKbn "1" and
        ' ChoseiKamokuNaibuID 3 return only rows holding all four values. ZaiDacInterface does not
        ' expose this overload.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamokuGenpon "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        ' Each fragment ends in a space; without it this line and the next "AND " would join into
        ' "@KamokuTaikeiIDAND", a different parameter name that nothing binds.
        SQL += "KamokuTaikeiID = @KamokuTaikeiID "
        SQL += "AND "
        SQL += "ChoseiInputKbn = @ChoseiInputKbn "
        SQL += "AND "
        SQL += "ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID "
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "KamokuTaikeiID, "
        SQL += "ChoseiInputKbn, "
        SQL += "ChoseiKamokuNaibuID"

        ' Each name must match its @ placeholder exactly, and values go in as parameters, not as
        ' SQL text.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiID", KamokuTaikeiID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)
        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetCFChoseiKamokuGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetCFChoseiKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 空のデータセットを返します
    ''' </summary>
    ''' <returns>空のデータセット</returns>
    Private Function GetCFChoseiKamokuGenponSet() As DataSet
        ' Every select gets a new instance, and CaseSensitive makes string comparisons in its
        ' tables tell case apart, so "A" and "a" in ChoseiInputKbn differ.
        Dim ds As New ZaiCFChoseiKamokuGenponData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 調整科目原本テーブルに追加する
    ''' </summary>
    ''' <param name="ds">追加する内容</param>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.InsertInfo
        ' Uses the base InsertInfo, not the InsertInfoBulkCopy that ZaiCFChoseiKamokuDac and
        ' ZaiCFChoseiKamokuInyoSetteiDac call; all arguments are forwarded unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function


    ''' <summary>
    ''' 調整科目原本テーブルを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.UpdateInfo
        ' A plain pass-through to ZaiDacBase.UpdateInfo that satisfies ZaiDacInterface.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 調整科目原本テーブルを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.DeleteInfo
        ' Like the two-key select, the filter is JimushoID alone, so this removes every Genpon row
        ' for that JimushoID whatever NaibuID is passed.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamokuGenpon "
        SQL += "WHERE (JimushoID = @JimushoID) "

        pc.Add("@JimushoID", JimushoID)

        ' When con is given, the delete runs inside the caller's transaction and is undone if that
        ' transaction rolls back.
        If con Is Nothing Then
            Return ExecDelete(SQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, pc, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 調整科目原本テーブルを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Removes only rows matching all four values; the other rows of the same JimushoID stay.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamokuGenpon "
        SQL += "WHERE (JimushoID = @JimushoID) "
        SQL += "AND "
        SQL += "(KamokuTaikeiID = @KamokuTaikeiID) "
        SQL += "AND "
        SQL += "(ChoseiInputKbn = @ChoseiInputKbn) "
        SQL += "AND "
        SQL += "(ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID) "

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiID", KamokuTaikeiID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)

        If con Is Nothing Then
            Return ExecDelete(SQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, pc, DataVersion)
        End If
    End Function

End Class
