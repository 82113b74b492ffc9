' Reads and deletes rows of M_ZaiCFChoseiKamokuInyoSetteiGenpon, either for a whole JimushoID or
' for one JimushoID, KamokuTaikeiID, ChoseiInputKbn, ChoseiKamokuNaibuID and Renban combination.
' Inserts and updates pass straight to ZaiDacBase. The query methods share one pattern: fixed SQL
' text, values bound through a DacBase.ParameterCollection, and an ExecSelect or ExecDelete
' overload picked by whether the caller supplied a connection. Selects hand ExecSelect
' GetZaiCFChoseiKamokuInyoSetteiGenponSet to create a fresh case-sensitive
' ZaiCFChoseiKamokuInyoSetteiGenponData. The five-key overloads use KamokuTaikeiID where
' ZaiCFChoseiKamokuInyoSetteiDac uses NaibuID.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 諸費用調整科目の引用対象設定（原本）のデータアクセス層
''' </summary>
''' <remarks>M_ZaiCFChoseiKamokuInyoSetteiGenpon をアクセス</remarks>
Public Class ZaiCFChoseiKamokuInyoSetteiGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    '------------------------------------------------------------
    ' Property
    '------------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String _
                            Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
        Get
            ' The text equals the name of the typed DataSet class,
            ' ZaiCFChoseiKamokuInyoSetteiGenponData, that GetZaiCFChoseiKamokuInyoSetteiGenponSet
            ' creates.
            Return "ZaiCFChoseiKamokuInyoSetteiGenponData"
        End Get
    End Property

    '------------------------------------------------------------
    ' Method
    '------------------------------------------------------------
    ''' <summary>
    ''' 諸費用調整科目の引用対象設定（原本）から情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目の引用対象設定（原本)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
                            Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo

        ' The query filters on JimushoID alone, so every row for that JimushoID comes back
        ' whatever NaibuID is passed; NaibuID 1 and NaibuID 2 give the same rows.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamokuInyoSetteiGenpon "
        SQL += "where JimushoID = @JimushoID "
        ' The one sort column is fixed by the WHERE clause, so the row order is left to the
        ' database.
        SQL += "ORDER BY "
        SQL += "JimushoID"
        pc.Add("@JimushoID", JimushoID)
        ' If con is Nothing, the self-contained ExecSelect overload runs; otherwise the query
        ' joins the caller's con and trans.
        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiGenponSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用対象設定（原本）から情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目の引用対象設定（原本)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, ByVal Renban As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' For example, JimushoID "J1", KamokuTaikeiID 2, ChoseiInputKbn "1", ChoseiKamokuNaibuID 3
        ' and Renban 2 return only rows holding all five values. ZaiDacInterface does not expose
        ' this overload.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamokuInyoSetteiGenpon "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        SQL += "KamokuTaikeiID = @KamokuTaikeiID "
        SQL += "AND "
        SQL += "ChoseiInputKbn = @ChoseiInputKbn "
        SQL += "AND "
        SQL += "ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID "
        SQL += "AND "
        SQL += "Renban = @Renban "
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "KamokuTaikeiID, "
        SQL += "ChoseiInputKbn, "
        SQL += "ChoseiKamokuNaibuID, "
        ' The last fragment needs no trailing space because nothing follows it; a fragment added
        ' after it would need a leading space.
        SQL += "Renban"

        ' Each name must match its @ placeholder exactly, and values go in as parameters, not as
        ' SQL text.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiID", KamokuTaikeiID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)
        pc.Add("@Renban", Renban)
        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 空のデータセットを返します
    ''' </summary>
    ''' <returns>空のデータセット</returns>
    Private Function GetZaiCFChoseiKamokuInyoSetteiGenponSet() As DataSet
        ' Each select gets a new instance, and CaseSensitive makes string comparisons in its
        ' tables tell case apart, so "A" and "a" in ChoseiInputKbn differ.
        Dim ds As New ZaiCFChoseiKamokuInyoSetteiGenponData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用対象設定（原本）に追加する
    ''' </summary>
    ''' <param name="ds">追加する内容</param>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.InsertInfo
        ' Uses the base InsertInfo, as ZaiCFChoseiKamokuGenponDac does, not InsertInfoBulkCopy;
        ' all arguments are forwarded unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function


    ''' <summary>
    ''' 諸費用調整科目の引用対象設定（原本）を更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.UpdateInfo
        ' A plain pass-through to ZaiDacBase.UpdateInfo that satisfies ZaiDacInterface.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用対象設定（原本）を削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.DeleteInfo
        ' The filter is JimushoID alone, so this removes every row for that JimushoID whatever
        ' NaibuID is passed.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamokuInyoSetteiGenpon "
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
    ''' 諸費用調整科目の引用対象設定（原本）を削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, ByVal Renban As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Removes only rows matching all five values; other Renban rows under the same four values
        ' stay.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamokuInyoSetteiGenpon "
        SQL += "WHERE (JimushoID = @JimushoID) "
        SQL += "AND "
        SQL += "(KamokuTaikeiID = @KamokuTaikeiID) "
        SQL += "AND "
        SQL += "(ChoseiInputKbn = @ChoseiInputKbn) "
        SQL += "AND "
        SQL += "(ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID) "
        SQL += "AND "
        SQL += "(Renban = @Renban)"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiID", KamokuTaikeiID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)
        pc.Add("@Renban", Renban)

        If con Is Nothing Then
            Return ExecDelete(SQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, pc, DataVersion)
        End If
    End Function

End Class
