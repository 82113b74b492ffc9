' Reads, inserts, updates and deletes the rows behind ZaiKessanshoRiekikinShobunNameGenponData for
' one JimushoID. NaibuID is accepted only to fit ZaiDacInterface. Reads and deletes bind JimushoID
' alone, then take their SQL from the base GetSelectSQL or GetDeleteSQL. They pass the statement
' to ExecSelect or ExecDelete, choosing the overload by whether a connection was given. Inserts
' and updates forward their arguments unchanged to the base class.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.8.60")> _
Public Class ZaiKessanshoRiekikinShobunNameGenponDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The name matches the typed DataSet class used here; change them together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoRiekikinShobunNameGenponData"
        End Get
    End Property

    ''' <summary>データを取得します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    Public Function SelectInfo(ByVal JimushoID As String, _
     ByVal NaibuID As Int32, _
     Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Int32 = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Only JimushoID is bound: NaibuID never enters the collection passed to GetSelectSQL and
        ' ExecSelect, so office "A" yields the same rows whatever NaibuID is passed.
        Dim param As New DacBase.ParameterCollection()

        param.Add("@JimushoID", JimushoID)

        ' This typed DataSet instance is used only for the GetSelectSQL call; results go into the
        ' one from GetRiekikinNameGenponDataSet.
        Dim sql As String = GetSelectSQL(New ZaiKessanshoRiekikinShobunNameGenponData(), param, "")


        ' Without a connection the shorter overload is used and trans is dropped; otherwise both
        ' go through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetRiekikinNameGenponDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetRiekikinNameGenponDataSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetRiekikinNameGenponDataSet() As DataSet
        ' A new instance per call, with CaseSensitive left as the typed class sets it.
        Return New ZaiKessanshoRiekikinShobunNameGenponData()
    End Function

    ''' <summary>データを新規登録します。</summary>
    ''' <param name="ds">登録するデータセット</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts use the base InsertInfo, not the bulk-copy variant, with every argument
        ' unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>データを更新します。</summary>
    ''' <param name="ds">更新するデータセット</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.UpdateInfo

        ' All arguments go to the base UpdateInfo unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>データを削除します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    Public Function DeleteInfo(ByVal JimushoID As String, _
     ByVal NaibuID As Int32, _
     Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Int32 = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim param As New DacBase.ParameterCollection()

        ' As in SelectInfo, NaibuID is not bound, so the delete covers every row for the
        ' JimushoID.
        param.Add("@JimushoID", JimushoID)

        Dim sql As String = GetDeleteSQL(New ZaiKessanshoRiekikinShobunNameGenponData(), param)

        ' trans only reaches ExecDelete when con is given as well.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
