' Reads and deletes rows of M_ZaiFukaInfoKamokuSettei either for a whole office and internal id or
' for one ChohyoKbn, ChohyoID and KamokuNaibuID combination within them. DataSets are written
' through the ZaiDacBase bulk-copy and update routines. Both SelectInfo overloads return a
' case-sensitive ZaiFukaInfoKamokuSetteiData from the shared factory
' GetZaiFukaInfoKamokuSetteiSet, and both DeleteInfo overloads build their DELETE text here. Of
' the overloads, only the two-key SelectInfo and DeleteInfo implement ZaiDacInterface; the
' five-key ones need the concrete type. Select and delete run on a supplied connection and
' transaction when one is passed.
Imports System
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("11.0.0")> _
Public Class ZaiFukaInfoKamokuSetteiDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ"

    ''' <summary>
    ''' データセットID(getter)
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' NameOf yields "ZaiFukaInfoKamokuSetteiData" as the id.
            Return NameOf(ZaiFukaInfoKamokuSetteiData)
        End Get
    End Property

#End Region

#Region "＋データ抽出＋"

    ''' <summary>
    ''' データを抽出する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部id</param>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim paramCollection As New ParameterCollection()
        Dim selectSql As String = ""

        ' Each fragment ends in a space except the last, so the joined text stays valid; dropping
        ' the space after NaibuID = @NaibuID would give @NaibuIDORDER.
        selectSql += "SELECT * "
        selectSql += "FROM M_ZaiFukaInfoKamokuSettei "
        selectSql += "where JimushoID = @JimushoID "
        selectSql += "AND "
        selectSql += "NaibuID = @NaibuID "
        selectSql += "ORDER BY "
        selectSql += "JimushoID, "
        selectSql += "NaibuID"

        ' パラメータを設定
        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", NaibuID)

        ' SQL文を実行 
        ' IN:SQL文, DataSet, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            Return ExecSelect(selectSql, paramCollection, AddressOf GetZaiFukaInfoKamokuSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, selectSql, paramCollection, AddressOf GetZaiFukaInfoKamokuSetteiSet, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' This overload narrows to one ChohyoKbn, ChohyoID and KamokuNaibuID within the office and
    ''' internal id. It is not bound to ZaiDacInterface, so callers must hold the concrete class.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal ChohyoKbn As String, _
                               ByVal ChohyoID As Integer, _
                               ByVal KamokuNaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim paramCollection As New ParameterCollection()
        Dim selectSql As String = ""

        selectSql += "SELECT * "
        selectSql += "FROM M_ZaiFukaInfoKamokuSettei "
        selectSql += "where JimushoID = @JimushoID "
        selectSql += "AND "
        selectSql += "NaibuID = @NaibuID "
        selectSql += "AND "
        selectSql += "ChohyoKbn = @ChohyoKbn "
        selectSql += "AND "
        selectSql += "ChohyoID = @ChohyoID "
        selectSql += "AND "
        selectSql += "KamokuNaibuID = @KamokuNaibuID "
        selectSql += "ORDER BY "
        selectSql += "JimushoID, "
        selectSql += "NaibuID, "
        selectSql += "ChohyoKbn, "
        selectSql += "ChohyoID, "
        selectSql += "KamokuNaibuID"

        ' パラメータを設定
        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", NaibuID)
        ' ChohyoKbn is bound as a string and ChohyoID as an integer, following the parameter
        ' types; all five must match for a row to be returned.
        paramCollection.Add("@ChohyoKbn", ChohyoKbn)
        paramCollection.Add("@ChohyoID", ChohyoID)
        paramCollection.Add("@KamokuNaibuID", KamokuNaibuID)

        ' SQL文を実行 
        ' IN:SQL文, DataSet, パラメータのコレクション OUT:抽出結果
        If con Is Nothing Then
            ' Both overloads pass the same factory, so their results have the same typed DataSet
            ' shape.
            Return ExecSelect(selectSql, paramCollection, AddressOf GetZaiFukaInfoKamokuSetteiSet, DataVersion)
        Else
            Return ExecSelect(con, trans, selectSql, paramCollection, AddressOf GetZaiFukaInfoKamokuSetteiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット定義取得
    ''' </summary>
    Private Function GetZaiFukaInfoKamokuSetteiSet() As DataSet

        Dim sel As New ZaiFukaInfoKamokuSetteiData
        ' Case-sensitive comparison holds for Select, filters and unique constraints on the
        ' returned set.
        sel.CaseSensitive = True

        Return sel
    End Function

#End Region
#Region "＋データ挿入＋"
    ''' <summary>
    ''' データを挿入
    ''' </summary>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts are bulk-copied by the base class, with every argument forwarded unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "＋データ更新＋"

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Forwards to the base update; the override carries the interface binding.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "＋データ削除＋"

    ''' <summary>
    ''' データを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部id</param>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Unlike the other DAC classes here, the DELETE statement is written out rather than built
        ' by GetDeleteSQL. It removes every row of the office and internal id, whatever its
        ' ChohyoKbn, ChohyoID or KamokuNaibuID.
        Dim paramCollection As New ParameterCollection()
        Dim sql As String = ""

        sql += "DELETE FROM M_ZaiFukaInfoKamokuSettei "

        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"

        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' With no connection, the connection-less ExecDelete overload runs the statement and
            ' its Integer result is returned.
            Return ExecDelete(sql, paramCollection, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, paramCollection, DataVersion)
        End If
    End Function

    Public Function DeleteInfo(ByVal JimushoID As String,
                               ByVal NaibuID As Integer,
                               ByVal ChohyoKbn As String,
                               ByVal ChohyoID As Integer,
                               ByVal KamokuNaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        ' Removes only the rows matching all five keys: for office J, internal id 3, ChohyoKbn
        ' "A", ChohyoID 10 and KamokuNaibuID 200, rows of J and 3 with any other subject stay.
        Dim paramCollection As New ParameterCollection()
        Dim sql As String = ""

        sql += "DELETE FROM M_ZaiFukaInfoKamokuSettei "

        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID) "
        sql += "AND "
        sql += "(ChohyoKbn = @ChohyoKbn) "
        sql += "AND "
        sql += "(ChohyoID = @ChohyoID) "
        sql += "AND "
        sql += "(KamokuNaibuID = @KamokuNaibuID)"

        paramCollection.Add("@JimushoID", JimushoID)
        paramCollection.Add("@NaibuID", NaibuID)
        paramCollection.Add("@ChohyoKbn", ChohyoKbn)
        paramCollection.Add("@ChohyoID", ChohyoID)
        ' Parameter names must match the placeholders in the text above exactly; a missing one
        ' leaves a placeholder with no value.
        paramCollection.Add("@KamokuNaibuID", KamokuNaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, paramCollection, DataVersion)
        Else
            ' When a connection is supplied, the delete runs on it and the caller's transaction,
            ' so it is part of that work.
            Return ExecDelete(con, trans, sql, paramCollection, DataVersion)
        End If
    End Function

#End Region

End Class
