' Reads and deletes rows of M_ZaiCFChoseiKamokuInyoSettei, either for a JimushoID and NaibuID pair
' or for that pair plus ChoseiInputKbn, ChoseiKamokuNaibuID and Renban. Inserts and updates go to
' ZaiDacBase. Each query method builds fixed SQL text, binds values through a
' DacBase.ParameterCollection and picks the ExecSelect or ExecDelete overload by whether a
' connection was supplied. Selects give ExecSelect GetZaiCFChoseiKamokuInyoSetteiSet, which makes
' a fresh case-sensitive ZaiCFChoseiKamokuInyoSetteiData. The five-key overloads add Renban to the
' four columns that ZaiCFChoseiKamokuDac filters on.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 諸費用調整科目の引用設定のデータアクセス層
''' </summary>
''' <remarks>M_ZaiCFChoseiKamokuInyoSettei をアクセス</remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiCFChoseiKamokuInyoSetteiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    '------------------------------------------------------------
    ' Property
    '------------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.TypeDataSetId
        Get
            ' The text equals the name of the typed DataSet class,
            ' ZaiCFChoseiKamokuInyoSetteiData, that GetZaiCFChoseiKamokuInyoSetteiSet creates.
            Return "ZaiCFChoseiKamokuInyoSetteiData"
        End Get
    End Property

    '------------------------------------------------------------
    ' Method
    '------------------------------------------------------------
    ''' <summary>
    ''' 諸費用調整科目の引用設定テーブルから情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目の引用設定テーブル(M_ZaiCFChoseiKamokuInyoSettei)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.SelectInfo
        ' Returns every row of the JimushoID and NaibuID pair, across all its ChoseiInputKbn,
        ' ChoseiKamokuNaibuID and Renban values.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamokuInyoSettei "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        SQL += "NaibuID = @NaibuID "
        ' Both sort columns are fixed by the WHERE clause, so the order among the returned rows is
        ' left to the database.
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "NaibuID"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' With no connection, the self-contained ExecSelect overload runs; with one, the query
        ' shares the caller's con and trans, and trans is passed on as given.
        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用設定テーブルから情報（DataSet)を取得する
    ''' </summary>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks>諸費用調整科目の引用設定テーブル(M_ZaiCFChoseiKamokuInyoSettei)から該当データを取得します</remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, ByVal Renban As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' For example, JimushoID "J1", NaibuID 5, ChoseiInputKbn "1", ChoseiKamokuNaibuID 3 and
        ' Renban 2 return only rows holding all five values; Renban 3 selects a different entry
        ' under the same four. ZaiDacInterface does not expose this overload.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        SQL += "SELECT * "
        SQL += "FROM M_ZaiCFChoseiKamokuInyoSettei "
        SQL += "where JimushoID = @JimushoID "
        SQL += "AND "
        SQL += "NaibuID = @NaibuID "
        SQL += "AND "
        SQL += "ChoseiInputKbn = @ChoseiInputKbn "
        SQL += "AND "
        SQL += "ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID "
        SQL += "AND "
        ' The trailing space keeps this from fusing with "ORDER BY " into "@RenbanORDER", which
        ' would not parse.
        SQL += "Renban = @Renban "
        SQL += "ORDER BY "
        SQL += "JimushoID, "
        SQL += "NaibuID, "
        SQL += "ChoseiInputKbn, "
        SQL += "ChoseiKamokuNaibuID, "
        SQL += "Renban"
        ' Each name must match its @ placeholder exactly, and values go in as parameters, not as
        ' SQL text.
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        pc.Add("@ChoseiInputKbn", ChoseiInputKbn)
        pc.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)
        pc.Add("@Renban", Renban)

        If con Is Nothing Then
            Return ExecSelect(SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, pc, AddressOf GetZaiCFChoseiKamokuInyoSetteiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 空のデータセットを返します
    ''' </summary>
    ''' <returns>空のデータセット</returns>
    Private Function GetZaiCFChoseiKamokuInyoSetteiSet() As DataSet
        ' Each select gets a new instance, and CaseSensitive makes string comparisons in its
        ' tables tell case apart, so "a01" and "A01" differ.
        Dim ds As New ZaiCFChoseiKamokuInyoSetteiData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用設定テーブルに追加する
    ''' </summary>
    ''' <param name="ds">追加する内容</param>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.InsertInfo
        ' Inserts go through InsertInfoBulkCopy, as in ZaiCFChoseiKamokuDac, rather than the base
        ' InsertInfo; all arguments are forwarded unchanged.
        Return InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用設定テーブルを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.UpdateInfo
        ' A plain pass-through to ZaiDacBase.UpdateInfo that satisfies ZaiDacInterface.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用設定テーブルを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacInterface.DeleteInfo
        ' Removes every row of the JimushoID and NaibuID pair, across all Renban values; the
        ' five-key overload narrows the delete to one entry.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamokuInyoSettei "
        SQL += "WHERE (JimushoID = @JimushoID) "
        SQL += "AND "
        SQL += "(NaibuID = @NaibuID)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' When con is given, the delete runs inside the caller's transaction, so a rollback there
        ' undoes it.
        If con Is Nothing Then
            Return ExecDelete(SQL, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, pc, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 諸費用調整科目の引用設定テーブルを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, ByVal Renban As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Deletes only rows matching all five values, so other Renban rows under the same four
        ' values stay.
        Dim pc As New DacBase.ParameterCollection
        Dim SQL As String = ""

        '削除用SQL
        SQL += "DELETE FROM M_ZaiCFChoseiKamokuInyoSettei "
        SQL += "WHERE (JimushoID = @JimushoID) "
        SQL += "AND "
        SQL += "(NaibuID = @NaibuID) "
        SQL += "AND "
        SQL += "(ChoseiInputKbn = @ChoseiInputKbn) "
        SQL += "AND "
        SQL += "(ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID) "
        SQL += "AND "
        SQL += "(Renban = @Renban)"
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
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
