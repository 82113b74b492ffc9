' Reads, writes and deletes M_ZaiProjectHaifuRitsu rows, keyed by the JimushoID and NaibuID pair,
' as a thin layer over ZaiDacBase. The select and delete SQL both filter on that pair and run
' through ExecSelect or ExecDelete. Reads land in a case-sensitive ZaiProjectHaifuRitsuData made
' by a private factory. InsertInfo goes to the base bulk-copy insert and UpdateInfo to the base
' update. When a connection is given, it and its transaction are forwarded; otherwise the
' connectionless base overloads are used.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersion("11.0.0")> _
Public Class ZaiProjectHaifuRitsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned name matches the class that GetZaiProjectHaifuRitsuSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiProjectHaifuRitsuData"
        End Get
    End Property

    ''' <summary>
    ''' メンテナンス情報マスタのデータを取得する
    ''' </summary>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
            ) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim _prmList As New ParameterCollection
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM M_ZaiProjectHaifuRitsu "

        sql &= "where JimushoID = @JimushoID "

        sql &= "AND "

        ' JimushoID and NaibuID must both match, so a call returns one pair's rows. Passing
        ' NaibuID 0 finds rows stored with 0 only.
        sql &= "NaibuID = @NaibuID "

        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"

        _prmList.Add("@JimushoID", JimushoID)

        _prmList.Add("@NaibuID", NaibuID)

        ' Forwarding con and trans keeps the read inside the caller's transaction. With no
        ' connection, the connectionless overload runs.
        If con Is Nothing Then
            Return MyBase.ExecSelect( _
                        sql _
                        , _prmList _
                        , AddressOf GetZaiProjectHaifuRitsuSet _
                        , DataVersion _
                        )
        Else
            Return MyBase.ExecSelect( _
                        con _
                        , trans _
                        , sql _
                        , _prmList _
                        , AddressOf GetZaiProjectHaifuRitsuSet _
                        , DataVersion _
                        )
        End If
    End Function

    ''' <summary>
    ''' 追加した行のデータセットを返す
    ''' </summary>
    Private Function GetZaiProjectHaifuRitsuSet() As DataSet
        ' This is invoked through the ExecSelect delegate, and a new instance per read keeps
        ' results separate.
        Dim ds As New ZaiProjectHaifuRitsuData()
        ' Filters and sorts later run on the returned tables compare strings case-sensitively.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' データを追加する
    ''' </summary>
    Public Overrides Function InsertInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base's InsertInfoBulkCopy rather than InsertInfo, passing every argument
        ' through.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    Public Overrides Function UpdateInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
            ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates are delegated to the plain base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データを削除する
    ''' </summary>
    Public Overloads Function DeleteInfo( _
                ByVal JimushoID As String, _
                ByVal NaibuID As Integer, _
                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim prmList As New Framework.DataAccess.DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiProjectHaifuRitsu "
        ' Only rows of the given JimushoID and NaibuID pair are removed. Other NaibuIDs under the
        ' same JimushoID stay in place.
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"


        prmList.Add("@JimushoID", CType(JimushoID, String))
        prmList.Add("@NaibuID", NaibuID)

        ' A supplied connection and transaction are used as given, letting this delete share a
        ' transaction with later inserts.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmList, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmList, DataVersion)
        End If
    End Function

End Class
