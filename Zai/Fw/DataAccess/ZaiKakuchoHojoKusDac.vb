' Reads and deletes rows of M_ZaiKakuchoHojoKus at two levels of detail. One level selects by
' office (JimushoID) and NaibuID; the other also requires KamokuNaibuID and HojoNaibuID. Every
' query method builds its SQL from fragments and binds the keys as named parameters. It then calls
' the ExecSelect or ExecDelete overload without a connection, or the one taking the caller's
' SqlConnection and SqlTransaction. Reads use GetZaiKakuchoHojoKusSet to give ExecSelect a new
' case-sensitive ZaiKakuchoHojoKusData per call. Inserts go to the base InsertInfoBulkCopy and
' updates to the base UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 拡張補助区分テーブル　データアクセスオブジェクト
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiKakuchoHojoKusDac
    Inherits ZaiDacBase


    Implements ZaiDacInterface


    ''' <summary>
    ''' データセットのテーブル識別子
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the class name of the typed dataset that GetZaiKakuchoHojoKusSet creates.
            Return "ZaiKakuchoHojoKusData"
        End Get
    End Property

    '--------------------------------------------------------------'
    '主キーより対象を抽出するSELECT
    '--------------------------------------------------------------'
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Holds the named values for the @JimushoID and @NaibuID placeholders.
        Dim parameters As New DacBase.ParameterCollection


        '------------------------'
        'SQL文を作成
        '------------------------'

        Dim strSQL As String = ""
        strSQL += "SELECT * "
        strSQL += "FROM M_ZaiKakuchoHojoKus "
        ' Each fragment ends in a space so the concatenated statement keeps its words apart.
        strSQL += "where JimushoID = @JimushoID "
        strSQL += "AND "
        ' Office and NaibuID must both match; rows for every KamokuNaibuID and HojoNaibuID under
        ' that NaibuID are returned.
        strSQL += "NaibuID = @NaibuID "
        strSQL += "ORDER BY "
        strSQL += "JimushoID, "
        strSQL += "NaibuID"

        ' Parameter names match the placeholders, and the values are bound rather than pasted into
        ' the text.
        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@NaibuID", NaibuID) '

        ' The overload is picked by whether a connection was given; trans goes along with con as
        ' it stands.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKakuchoHojoKusSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKakuchoHojoKusSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Overloads SelectInfo with two extra integers. For rows (NaibuID 5, KamokuNaibuID 10,
    ''' HojoNaibuID 1), (5, 10, 2) and (5, 11, 1), passing 5, 10 and 2 returns only the second row,
    ''' while the two-key SelectInfo returns all three.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal KamokuNaibuID As Integer, _
                               ByVal HojoNaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As DataSet
        Dim parameters As New DacBase.ParameterCollection


        '------------------------'
        'SQL文を作成
        '------------------------'

        Dim strSQL As String = ""
        strSQL += "SELECT * "
        strSQL += "FROM M_ZaiKakuchoHojoKus "
        strSQL += "where JimushoID = @JimushoID "
        strSQL += "AND "
        strSQL += "NaibuID = @NaibuID "
        strSQL += "AND "
        ' All four conditions must hold, joined by AND.
        strSQL += "KamokuNaibuID = @KamokuNaibuID "
        strSQL += "AND "
        strSQL += "HojoNaibuID = @HojoNaibuID "
        strSQL += "ORDER BY "
        strSQL += "JimushoID, "
        strSQL += "NaibuID, "
        strSQL += "KamokuNaibuID, "
        ' The sort keys repeat the filter keys in the same order; the final fragment needs no
        ' trailing space.
        strSQL += "HojoNaibuID"

        ' Parameters are bound by name, so the Add order only needs to cover the four
        ' placeholders.
        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@NaibuID", NaibuID) '
        parameters.Add("@KamokuNaibuID", KamokuNaibuID) '
        parameters.Add("@HojoNaibuID", HojoNaibuID) '

        ' Shares the connection branching with the other read, so work inside a transaction must
        ' pass both con and trans.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKakuchoHojoKusSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKakuchoHojoKusSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKakuchoHojoKusのDataSet取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKakuchoHojoKusSet() As DataSet
        ' A new dataset is created for each call and reaches ExecSelect through the delegate.
        Dim ds As New ZaiKakuchoHojoKusData

        ' With CaseSensitive set, DataTable.Select, filters and unique constraints in this DataSet
        ' treat "a" and "A" as different values.
        ds.CaseSensitive = True
        Return ds

    End Function


    '--------------------------------------------------------------'
    '追加用SQL文を作成する。
    '--------------------------------------------------------------'
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "" _
                    ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through the base InsertInfoBulkCopy with every argument unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    '--------------------------------------------------------------'
    '更新用SQL文を作成する。
    '--------------------------------------------------------------'
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "" _
                    ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates go through the base UpdateInfo with every argument unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '------------------------------'
    '指定した条件で削除する
    '------------------------------'
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Holds the office and NaibuID values for the DELETE below.
        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        ' Removes every row under the NaibuID: with rows (5, 10, 1), (5, 10, 2) and (5, 11, 1),
        ' passing NaibuID 5 deletes all three.
        strSQL += "DELETE FROM M_ZaiKakuchoHojoKus "
        strSQL += "WHERE (JimushoID = @JimushoID) "
        strSQL += "AND "
        strSQL += "(NaibuID = @NaibuID)"


        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@NaibuID", NaibuID) '

        If con Is Nothing Then
            ' Returns whatever Integer ExecDelete reports.
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If
    End Function

    '------------------------------'
    '指定した条件で削除する
    '------------------------------'
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal KamokuNaibuID As Integer, _
                               ByVal HojoNaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As Integer
        ' Holds the four key values for the narrower DELETE below.
        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        ' Only rows matching all four keys are removed: passing 5, 10 and 2 against the rows above
        ' deletes just (5, 10, 2).
        strSQL += "DELETE FROM M_ZaiKakuchoHojoKus "
        strSQL += "WHERE (JimushoID = @JimushoID) "
        strSQL += "AND "
        strSQL += "(NaibuID = @NaibuID) "
        strSQL += "AND "
        strSQL += "(KamokuNaibuID = @KamokuNaibuID) "
        strSQL += "AND "
        strSQL += "(HojoNaibuID = @HojoNaibuID) "

        ' The values are added under the same names the WHERE clause uses.
        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@NaibuID", NaibuID) '
        parameters.Add("@KamokuNaibuID", KamokuNaibuID) '
        parameters.Add("@HojoNaibuID", HojoNaibuID) '

        If con Is Nothing Then
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            ' With con given, the delete runs on the caller's connection and transaction and can
            ' be grouped with their other writes.
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If
    End Function


End Class
