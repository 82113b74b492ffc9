' Reads, inserts, updates and deletes rows of M_ZaiChohyoName on top of ZaiDacBase, and exposes
' the ZaiDacInterface members. Each select or delete builds its SQL in a StringBuilder, binds
' JimushoID and optionally ChohyoNumber through a ParameterCollection, then calls ExecSelect or
' ExecDelete. The overload is picked by whether a connection was passed. Selects hand over
' GetZaiChohyoNameSet as the source of a case-sensitive ZaiChohyoNameData, and inserts and updates
' go straight to the base InsertInfo and UpdateInfo.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.IDac
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiChohyoNameDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ"
    ''' <summary>
    ''' タイプデータセットID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This is the same text as the name of the typed dataset class that
            ' GetZaiChohyoNameSet creates.
            Return "ZaiChohyoNameData"
        End Get
    End Property
#End Region

#Region "SELECT処理"
    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
        , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Returns all rows for the JimushoID. Because they all share that value, ORDER BY
        ' JimushoID does not fix their order among themselves.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder

        sb.Append("SELECT * ")
        sb.Append("FROM M_ZaiChohyoName ")
        sb.Append("where JimushoID = @JimushoID ")
        sb.Append("ORDER BY ")
        sb.Append("JimushoID")

        pc.Add("@JimushoID", JimushoID)

        ' Without a connection, the overload taking no con or trans is used. With one, con and
        ' trans are passed on as given, and trans may be Nothing.
        If con Is Nothing Then
            Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoNameSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoNameSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo2(ByVal JimushoID As String, ByVal ChohyoNumber As Integer _
        , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet
        ' Narrows to one JimushoID and ChohyoNumber, so ChohyoNumber 2 returns only rows numbered
        ' 2. It has its own name and no Implements clause, so it sits outside the ZaiDacInterface
        ' members.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder

        sb.Append("SELECT * ")
        sb.Append("FROM M_ZaiChohyoName ")
        sb.Append("where JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("ChohyoNumber = @ChohyoNumber ")
        sb.Append("ORDER BY ")
        sb.Append("JimushoID, ")
        sb.Append("ChohyoNumber")

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@ChohyoNumber", ChohyoNumber)

        If con Is Nothing Then
            Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoNameSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoNameSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットの型取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiChohyoNameSet() As DataSet
        ' This is the factory for ExecSelect. CaseSensitive = True makes string comparisons in the
        ' dataset's filtering, sorting and constraints case-sensitive.
        Dim ds As New ZaiChohyoNameData
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region

#Region "INSERT処理"
    ''' <summary>
    ''' データの追加
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">接続文字列</param>
    ''' <param name="trans">トランサクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Uses the base InsertInfo, not InsertInfoBulkCopy, and passes all five arguments
        ' unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "UPDATE処理"

    ''' <summary>
    ''' データセット内のデータを更新する。
    ''' </summary>
    ''' <param name="ds">更新するデータセット</param>
    ''' <param name="con">SQL接続文字列</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユーザID</param>
    ''' <remarks>
    ''' データセット内のデータが更新される時に使用する。
    ''' </remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' The base UpdateInfo does all the work, and the arguments pass through unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "DELETE処理"
    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="con">接続文字列</param>
    ''' <param name="trans">トランサクション</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
        , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Clears every M_ZaiChohyoName row for the JimushoID, whatever its ChohyoNumber.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder

        sb.Append("DELETE FROM M_ZaiChohyoName ")
        sb.Append("WHERE (JimushoID = @JimushoID) ")

        pc.Add("@JimushoID", JimushoID)

        ' ExecDelete gets the same parameters either way; the only difference is whether con and
        ' trans are passed.
        If con Is Nothing Then
            Return ExecDelete(sb.ToString(), pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sb.ToString(), pc, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データの削除
    ''' </summary>
    ''' <param name="con">接続文字列</param>
    ''' <param name="trans">トランサクション</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo2(ByVal JimushoID As String, ByVal ChohyoNumber As Integer _
        , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        ) As Integer
        ' Deletes only the rows for one ChohyoNumber within the JimushoID, so the rows SelectInfo2
        ' reads can be removed with the same two arguments.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder

        sb.Append("DELETE FROM M_ZaiChohyoName ")
        sb.Append("WHERE (JimushoID = @JimushoID) ")
        sb.Append("AND ")
        sb.Append("(ChohyoNumber = @ChohyoNumber)")

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@ChohyoNumber", ChohyoNumber)

        If con Is Nothing Then
            Return ExecDelete(sb.ToString(), pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sb.ToString(), pc, DataVersion)
        End If
    End Function

#End Region

End Class
