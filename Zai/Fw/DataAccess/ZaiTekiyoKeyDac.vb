' Provides SQL Server data access for four tables: M_ZaiTekiyoKey, M_ZaiTekiyoKeyMeisai,
' M_ZaiTekiyoRenso and M_ZaiTekiyoRensoGenpon. Each class inherits ZaiDacBase and builds
' parameterized SELECT and DELETE text from key columns, then hands it to the base ExecSelect or
' ExecDelete. Every select also passes a private factory that creates an empty typed DataSet for
' the base class to fill. Insert and update are passed to base methods unchanged. Every public
' method picks its base overload by whether the caller supplied a connection, so callers can share
' one connection and transaction across several classes here.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

''' <summary>
''' Gives access to M_ZaiTekiyoKey by JimushoID and NaibuID, optionally narrowed by
''' KeyTekiyoNaibuID. The class keeps no fields, so each call builds its own SQL and parameters and
''' instances carry no state between calls.
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiTekiyoKeyDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Returns the same text as the name of the typed DataSet class that GetZaiTekiyoKeySet
    ''' creates. If either one is renamed, keep the two in step.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiTekiyoKeyData"
        End Get
    End Property

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' A new collection is made on each call, so parameters from one query never leak into the
        ' next.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        ' Each fragment ends with a space so the joined text keeps its tokens apart. For example,
        ' without the space after "@NaibuID" the text would run on as "@NaibuIDORDER BY" and the
        ' statement would fail to parse.
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoKey "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        ' Every returned row already matches both filter columns, so this ORDER BY leaves the
        ' order among them to the server. Callers should not rely on any row order here.
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        ' The names added here must match the @ placeholders in the SQL text exactly. The values
        ' travel as parameters and are never spliced into the text.
        params.Add("@NaibuID", NaibuID)
        ' With no connection given, the overload that takes no connection or transaction is used.
        ' With a connection, trans is passed as it stands, and it may be Nothing.
        If con Is Nothing Then
            ' AddressOf passes GetZaiTekiyoKeySet as a delegate, so ExecSelect receives a fresh
            ' typed ZaiTekiyoKeyData to fill rather than a plain DataSet. DataVersion is forwarded
            ' untouched.
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoKeySet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoKeySet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KeyTekiyoNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Narrows the interface select to a single KeyTekiyoNaibuID. In VB overload resolution, a
        ' call such as SelectInfo("J1", 5, 2) binds here, because 2 is an Integer and cannot be
        ' the SqlConnection of the two-key overload.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoKey "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KeyTekiyoNaibuID = @KeyTekiyoNaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        ' The ORDER BY covers the same three columns the WHERE fixes, so it groups no further than
        ' the filter does.
        sql += "KeyTekiyoNaibuID"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KeyTekiyoNaibuID", KeyTekiyoNaibuID)
        ' The branch is the same as in the two-key overload: a missing connection selects the
        ' connectionless ExecSelect, and a given one goes through with trans.
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoKeySet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoKeySet, DataVersion)
        End If
    End Function


    '============================================================================
    '         【機能】必要なデータを全件取得する
    '
    '
    '         【説明】
    '         Typed定義されたDataSetを取得し、SELECT文の結果を返す
    '============================================================================
    Private Function GetZaiTekiyoKeySet() As DataSet
        ' Creates a new, empty typed DataSet on every call, so two selects never share one result
        ' object.
        Dim ds As New ZaiTekiyoKeyData
        ' Makes string comparisons inside this DataSet case sensitive, including Select filters
        ' and unique constraints. "abc" and "ABC" then count as different values.
        ds.CaseSensitive = True

        Return ds
    End Function

    '============================================================================
    '         【機能】一括登録を行う
    '          
    '         【説明】
    '         登録も一件ずつではなく複数件まとめてInsertを行うことが可能
    '============================================================================
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Calls the base InsertInfoBulkCopy rather than the base InsertInfo, so all rows in ds go
        ' through that bulk path in one call. The result is whatever count that method returns.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    '============================================================================
    '         【機能】一括更新を行う
    '          
    '         【説明】
    '         更新も一件ずつではなく複数件まとめてUpdateを行うことが可能
    '============================================================================
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' MyBase is required here: an unqualified UpdateInfo call would bind to this override and
        ' call itself without end.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Removes every row for the JimushoID and NaibuID pair, whatever its KeyTekiyoNaibuID. For
    ''' example, with rows (J1,5,1), (J1,5,2) and (J1,6,1), DeleteInfo("J1", 5) removes the first
    ''' two only.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiTekiyoKey "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Returns whatever ExecDelete reports. No check is made here on how many rows were
            ' affected.
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Narrows the delete to one KeyTekiyoNaibuID. This matches the three-key SelectInfo, so a row
    ''' that select returns is the same row this call removes.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KeyTekiyoNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiTekiyoKey "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        ' No space follows the closing parenthesis, so the text reads "(NaibuID = @NaibuID)AND".
        ' The parenthesis alone separates the tokens, so removing it without adding a space would
        ' join the value and AND.
        sql += "(NaibuID = @NaibuID)"
        sql += "AND "
        sql += "(KeyTekiyoNaibuID = @KeyTekiyoNaibuID)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KeyTekiyoNaibuID", KeyTekiyoNaibuID)

        ' The connection choice mirrors the selects, which lets a caller delete and re-insert
        ' inside one transaction through the same connection.
        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

End Class

''' <summary>
''' Gives access to M_ZaiTekiyoKeyMeisai. Lookups and deletes start from JimushoID and NaibuID and
''' can be narrowed by KeyTekiyoNaibuID together with KeyTekiyoNumber, UseCount or Furigana. The
''' structure matches ZaiTekiyoKeyDac, with a different table and typed DataSet.
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiTekiyoKeyMeisaiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Matches the name of the ZaiTekiyoKeyMeisaiData class created in GetZaiTekiyoKeyMeisaiSet.
    ''' The two must stay the same text.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiTekiyoKeyMeisaiData"
        End Get
    End Property

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Reads every M_ZaiTekiyoKeyMeisai row for the pair, across all KeyTekiyoNaibuID and
        ' KeyTekiyoNumber values. The result can therefore be large, or empty if nothing matches.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoKeyMeisai "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KeyTekiyoNaibuID As Integer, ByVal KeyTekiyoNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Both new keys are Integer, so a call needs all four values before the optional
        ' connection. SelectInfo("J1", 5, 2) therefore cannot bind here and resolves to no
        ' overload of this class.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoKeyMeisai "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KeyTekiyoNaibuID = @KeyTekiyoNaibuID "
        sql += "AND "
        ' All four parameters must be supplied together. There is no overload that filters on
        ' KeyTekiyoNaibuID alone in this class.
        sql += "KeyTekiyoNumber = @KeyTekiyoNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KeyTekiyoNaibuID, "
        sql += "KeyTekiyoNumber"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KeyTekiyoNaibuID", KeyTekiyoNaibuID)
        params.Add("@KeyTekiyoNumber", KeyTekiyoNumber)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】参照のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KeyTekiyoNaibuID As Integer, ByVal UseCount As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Filters on UseCount under the same office, NaibuID and KeyTekiyoNaibuID. Only rows whose
        ' UseCount equals the argument come back, so a search for 0 returns only rows stored with
        ' exactly 0.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoKeyMeisai "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KeyTekiyoNaibuID = @KeyTekiyoNaibuID "
        sql += "AND "
        ' UseCount is compared for equality, not as a range, so this overload cannot list rows
        ' above or below a count.
        sql += "UseCount = @UseCount "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KeyTekiyoNaibuID, "
        ' With every column in the ORDER BY fixed by the WHERE, the order among returned rows is
        ' again left to the server.
        sql += "UseCount"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KeyTekiyoNaibuID", KeyTekiyoNaibuID)
        params.Add("@UseCount", UseCount)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】参照のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfoFwIdx2(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KeyTekiyoNaibuID As Integer, ByVal Furigana As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Finds rows by an exact Furigana match within one KeyTekiyoNaibuID. The server compares
        ' the text under the column's collation, so case and width handling follow the database
        ' and not the DataSet's CaseSensitive setting.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoKeyMeisai "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KeyTekiyoNaibuID = @KeyTekiyoNaibuID "
        sql += "AND "
        ' Exact equality only; no LIKE is used, so a partial reading such as the first character
        ' of a longer Furigana finds nothing.
        sql += "Furigana = @Furigana "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KeyTekiyoNaibuID, "
        sql += "Furigana"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KeyTekiyoNaibuID", KeyTekiyoNaibuID)
        ' Furigana is bound as a String parameter, so quotes or other special characters in it
        ' cannot change the statement.
        params.Add("@Furigana", Furigana)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoKeyMeisaiSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】必要なデータを全件取得する
    '
    '
    '         【説明】
    '         Typed定義されたDataSetを取得し、SELECT文の結果を返す
    '============================================================================
    Private Function GetZaiTekiyoKeyMeisaiSet() As DataSet
        ' Each call yields a new ZaiTekiyoKeyMeisaiData, the typed container ExecSelect fills for
        ' every select in this class.
        Dim ds As New ZaiTekiyoKeyMeisaiData
        ' Case-sensitive comparison inside the DataSet is set before filling, so it is already in
        ' force for the rows and constraints ExecSelect adds.
        ds.CaseSensitive = True

        Return ds
    End Function

    '============================================================================
    '         【機能】一括登録を行う
    '          
    '         【説明】
    '         登録も一件ずつではなく複数件まとめてInsertを行うことが可能
    '============================================================================
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Insert goes through the base InsertInfoBulkCopy with every argument forwarded unchanged,
        ' including UserID, whose default is an empty string.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    '============================================================================
    '         【機能】一括更新を行う
    '          
    '         【説明】
    '         更新も一件ずつではなく複数件まとめてUpdateを行うことが可能
    '============================================================================
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' MyBase avoids self-recursion. Update behaviour is entirely that of the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Clears every detail row for the pair. With rows keyed (J1,5,1,1), (J1,5,1,2) and (J1,5,3,1),
    ''' DeleteInfo("J1", 5) removes all three.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiTekiyoKeyMeisai "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Removes at most the rows matching all four keys. The same four values passed to the four-key
    ''' SelectInfo show beforehand which rows this call will delete.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KeyTekiyoNaibuID As Integer, ByVal KeyTekiyoNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiTekiyoKeyMeisai "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID) "
        sql += "AND "
        sql += "(KeyTekiyoNaibuID = @KeyTekiyoNaibuID) "
        sql += "AND "
        ' This last fragment ends in a space, so the text ends "@KeyTekiyoNumber) ", which the
        ' server accepts.
        sql += "(KeyTekiyoNumber = @KeyTekiyoNumber) "

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KeyTekiyoNaibuID", KeyTekiyoNaibuID)
        params.Add("@KeyTekiyoNumber", KeyTekiyoNumber)

        ' A caller that needs this delete to roll back with other work must pass both con and
        ' trans.
        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

End Class

''' <summary>
''' Gives access to M_ZaiTekiyoRenso, keyed by JimushoID and NaibuID and narrowed by KamokuNaibuID
''' with RensoTekiyoNumber, UseCount or Furigana. It follows the same pattern as the two classes
''' above.
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiTekiyoRensoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Must equal the ZaiTekiyoRensoData class name used in GetZaiTekiyoRensoSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiTekiyoRensoData"
        End Get
    End Property

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Returns every M_ZaiTekiyoRenso row for the pair, for all KamokuNaibuID values.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoRenso "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal RensoTekiyoNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' The third and fourth arguments are KamokuNaibuID and RensoTekiyoNumber, in that order,
        ' because the parameter list places them so. Swapping them at a call site still compiles,
        ' since both are Integer, and simply matches different rows.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoRenso "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        ' KamokuNaibuID takes the place that KeyTekiyoNaibuID holds in the Meisai class. The query
        ' shape is otherwise the same.
        sql += "KamokuNaibuID = @KamokuNaibuID "
        sql += "AND "
        sql += "RensoTekiyoNumber = @RensoTekiyoNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KamokuNaibuID, "
        sql += "RensoTekiyoNumber"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@RensoTekiyoNumber", RensoTekiyoNumber)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】参照のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfoFwIdx1(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal UseCount As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Same UseCount equality search as the Meisai class, within one KamokuNaibuID.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoRenso "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KamokuNaibuID = @KamokuNaibuID "
        sql += "AND "
        sql += "UseCount = @UseCount "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KamokuNaibuID, "
        sql += "UseCount"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@UseCount", UseCount)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】参照のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfoFwIdx2(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal Furigana As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        ' An exact Furigana match within one KamokuNaibuID. The comparison follows the server
        ' collation.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiTekiyoRenso "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "KamokuNaibuID = @KamokuNaibuID "
        sql += "AND "
        ' Equality only, so a Furigana passed as Nothing or empty does not match rows by prefix.
        sql += "Furigana = @Furigana "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "KamokuNaibuID, "
        sql += "Furigana"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@Furigana", Furigana)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoRensoSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】必要なデータを全件取得する
    '
    '
    '         【説明】
    '         Typed定義されたDataSetを取得し、SELECT文の結果を返す
    '============================================================================
    Private Function GetZaiTekiyoRensoSet() As DataSet
        ' Builds the empty ZaiTekiyoRensoData that ExecSelect fills for each select here.
        Dim ds As New ZaiTekiyoRensoData
        ' Case sensitivity applies inside the DataSet only. It does not change how the WHERE
        ' clause compares on the server.
        ds.CaseSensitive = True

        Return ds
    End Function

    '============================================================================
    '         【機能】一括登録を行う
    '          
    '         【説明】
    '         登録も一件ずつではなく複数件まとめてInsertを行うことが可能
    '============================================================================
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Insert delegates to the base InsertInfoBulkCopy with the arguments unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    '============================================================================
    '         【機能】一括更新を行う
    '          
    '         【説明】
    '         更新も一件ずつではなく複数件まとめてUpdateを行うことが可能
    '============================================================================
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' MyBase again keeps this override from calling itself.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Deletes every M_ZaiTekiyoRenso row for the pair, for any KamokuNaibuID.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiTekiyoRenso "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' The argument order matches the four-key SelectInfo (KamokuNaibuID, then RensoTekiyoNumber),
    ''' so the same values select and then delete the same rows.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal RensoTekiyoNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiTekiyoRenso "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID) "
        sql += "AND "
        sql += "(KamokuNaibuID = @KamokuNaibuID) "
        sql += "AND "
        ' This fragment is the last of the statement, so no trailing space is needed after it.
        sql += "(RensoTekiyoNumber = @RensoTekiyoNumber)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@RensoTekiyoNumber", RensoTekiyoNumber)

        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

End Class

''' <summary>
''' Gives access to M_ZaiTekiyoRensoGenpon through ZaiDacGenponInterface instead of ZaiDacInterface.
''' Its keys are JimushoID, KamokuTaikeiNaibuID, KamokuNaibuID and RensoTekiyoNumber, and it adds a
''' Genpon delete that the base class carries out.
''' </summary>
Public Class ZaiTekiyoRensoGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacGenponInterface

    ''' <summary>
    ''' Must equal the ZaiTekiyoRensoGenponData class name used in GetZaiTekiyoRensoGenponSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacGenponInterface.TypeDataSetId
        Get
            Return "ZaiTekiyoRensoGenponData"
        End Get
    End Property

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacGenponInterface.SelectInfo
        ' The filter is on JimushoID alone, so the result holds every row of that office across
        ' all KamokuTaikeiNaibuID values.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiTekiyoRensoGenpon "
        ' Only @JimushoID appears in this text, so it is the only parameter added below.
        sql += "where JimushoID = @JimushoID "
        sql += "ORDER BY "
        sql += "JimushoID"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoRensoGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoRensoGenponSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】データ取得のエントリポイント
    '
    '         【説明】
    '         引数によって、選択処理に振り分ける
    '============================================================================
    Public Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal RensoTekiyoNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' KamokuTaikeiNaibuID is the second argument here, where the other classes take NaibuID.
        ' The four values together fix one RensoTekiyoNumber under one KamokuNaibuID.
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM  M_ZaiTekiyoRensoGenpon "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        ' Every WHERE column is bound below with the same @ name. A column added here also needs a
        ' matching params.Add.
        sql += "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sql += "AND "
        sql += "KamokuNaibuID = @KamokuNaibuID "
        sql += "AND "
        sql += "RensoTekiyoNumber = @RensoTekiyoNumber "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "KamokuTaikeiNaibuID, "
        sql += "KamokuNaibuID, "
        sql += "RensoTekiyoNumber"

        '引数用のパラメータを追加するコーディングは、手動にて追加を行う
        params.Add("@JimushoID", JimushoID)
        params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@RensoTekiyoNumber", RensoTekiyoNumber)
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiTekiyoRensoGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiTekiyoRensoGenponSet, DataVersion)
        End If
    End Function

    '============================================================================
    '         【機能】必要なデータを全件取得する
    '
    '
    '         【説明】
    '         Typed定義されたDataSetを取得し、SELECT文の結果を返す
    '============================================================================
    Private Function GetZaiTekiyoRensoGenponSet() As DataSet
        ' Each call gives a new ZaiTekiyoRensoGenponData for ExecSelect to fill.
        Dim ds As New ZaiTekiyoRensoGenponData
        ' As in the other factories, case-sensitive comparison is set before any rows arrive.
        ds.CaseSensitive = True

        Return ds
    End Function

    '============================================================================
    '         【機能】一括登録を行う
    '          
    '         【説明】
    '         登録も一件ずつではなく複数件まとめてInsertを行うことが可能
    '============================================================================
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.InsertInfo
        ' Insert is forwarded to the base InsertInfoBulkCopy unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    '============================================================================
    '         【機能】一括更新を行う
    '          
    '         【説明】
    '         更新も一件ずつではなく複数件まとめてUpdateを行うことが可能
    '============================================================================
    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.UpdateInfo
        ' MyBase calls the base implementation rather than this override.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' The WHERE tests JimushoID alone, so this call removes every M_ZaiTekiyoRensoGenpon row for
    ''' the office. For example, DeleteInfo("J1", 5) also deletes rows of J1 whose keys have nothing
    ''' to do with 5.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.DeleteInfo
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM  M_ZaiTekiyoRensoGenpon "
        ' Only @JimushoID is in the text, matching the single parameter added below.
        sql += "WHERE (JimushoID = @JimushoID) "

        params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Narrows the delete to one row key under the office: KamokuTaikeiNaibuID, KamokuNaibuID and
    ''' RensoTekiyoNumber. It removes the same rows the four-argument SelectInfo returns for those
    ''' values.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal RensoTekiyoNumber As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim params As New ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM  M_ZaiTekiyoRensoGenpon "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) "
        sql += "AND "
        sql += "(KamokuNaibuID = @KamokuNaibuID) "
        sql += "AND "
        sql += "(RensoTekiyoNumber = @RensoTekiyoNumber)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)
        params.Add("@RensoTekiyoNumber", RensoTekiyoNumber)

        ' The connection branch is the same as in the other deletes. ExecDelete's result is
        ' returned as given.
        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    '売掛現金一覧にて原本マスタも使用し削除する機能に必要な処理
    Public Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo
        ' Passes the table name as a literal so the base GenponDeleteInfo acts on
        ' M_ZaiTekiyoRensoGenpon, the table every other statement in this class uses. Which rows
        ' go is decided by that base method from JimushoID and KamokuTaikeiNaibuID.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiTekiyoRensoGenpon", con, trans, DataVersion)
    End Function
End Class
