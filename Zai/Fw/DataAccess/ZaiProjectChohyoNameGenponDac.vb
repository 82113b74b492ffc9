' Handles M_ZaiProjectChohyoNameGenpon over ZaiDacBase, with selects and deletes that act on whole
' JimushoID blocks. SelectInfo and DeleteInfo carry the ZaiDacInterface signature with a NaibuID,
' but their SQL filters on JimushoID only. InsertInfo and UpdateInfo pass the DataSet through to
' the base. Reads are poured into a case-sensitive ZaiProjectChohyoNameGenponData built by a
' private factory. A supplied connection and transaction are forwarded; otherwise the base's
' connectionless overloads run.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library


<ClassVersion("1.8.0")> _
Public Class ZaiProjectChohyoNameGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' The returned name matches the class that GetZaiProjectChohyoNameGenponSet instantiates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiProjectChohyoNameGenponData"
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
        sql &= "FROM M_ZaiProjectChohyoNameGenpon "

        ' Every row for the JimushoID is returned whatever NaibuID is passed. Rows within it come
        ' back in KamokuTaikeiID order.
        sql &= "where JimushoID = @JimushoID "

        sql &= "ORDER BY "
        sql &= "JimushoID, KamokuTaikeiID "

        _prmList.Add("@JimushoID", JimushoID)


        ' Forwarding con and trans together keeps the read inside the caller's transaction. With
        ' no connection, the base's connectionless overload is used.
        If con Is Nothing Then
            Return MyBase.ExecSelect( _
                        sql _
                        , _prmList _
                        , AddressOf GetZaiProjectChohyoNameGenponSet _
                        , DataVersion _
                        )
        Else
            Return MyBase.ExecSelect( _
                        con _
                        , trans _
                        , sql _
                        , _prmList _
                        , AddressOf GetZaiProjectChohyoNameGenponSet _
                        , DataVersion _
                        )
        End If
    End Function

    ''' <summary>
    ''' 追加した行のデータセットを返す
    ''' </summary>
    Private Function GetZaiProjectChohyoNameGenponSet() As DataSet
        ' This is called through the delegate given to ExecSelect, and each read gets its own new
        ' instance.
        Dim ds As New ZaiProjectChohyoNameGenponData()
        ' Filters and sorts on the returned tables compare strings case-sensitively.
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
        ' The base InsertInfo receives every argument unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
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
        ' The base UpdateInfo receives every argument unchanged.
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

        sql &= "DELETE FROM M_ZaiProjectChohyoNameGenpon "
        ' Removes the whole JimushoID block in one statement. For example, DeleteInfo("J1", 7) and
        ' DeleteInfo("J1", 0) remove the same rows.
        sql &= "WHERE (JimushoID = @JimushoID) "


        prmList.Add("@JimushoID", CType(JimushoID, String))

        ' A supplied connection lets this delete share the caller's transaction with later
        ' inserts.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmList, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmList, DataVersion)
        End If
    End Function

End Class
