' Reads, inserts, updates and deletes rows of M_ZaiChohyoInyoKamokuGenpon on top of ZaiDacBase,
' and exposes the ZaiDacGenponInterface members. Each select or delete builds its SQL in a
' StringBuilder and collects the values in a ParameterCollection. It then calls the base
' ExecSelect or ExecDelete, picking the overload by whether the caller passed a connection.
' Selects pass GetZaiChohyoInyoKamokuGenponSet as the source of a case-sensitive
' ZaiChohyoInyoKamokuGenponData. Inserts, updates and the KamokuTaikeiNaibuID-wide delete are
' forwarded to base-class methods with their arguments unchanged, the last one with the table name
' as a literal.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.IDac
Imports Jalnorex.Ixvorio.Framework.FwBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiChohyoInyoKamokuGenponDac
    Inherits ZaiDacBase
    Implements ZaiDacGenponInterface


#Region "プロパティ"
    ''' <summary>
    ''' タイプデータセットID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' 
    ''' </remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacGenponInterface.TypeDataSetId
        Get
            ' The returned text is the class name of the typed dataset that
            ' GetZaiChohyoInyoKamokuGenponSet creates, so a rename on one side needs the same
            ' rename on the other.
            Return "ZaiChohyoInyoKamokuGenponData"
        End Get
    End Property
#End Region

#Region "SELECT処理"
    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacGenponInterface.SelectInfo
        ' Selects every row for the given JimushoID, which is bound as @JimushoID rather than
        ' spliced into the SQL text.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder
        sb.Append("SELECT * ")
        sb.Append("FROM  M_ZaiChohyoInyoKamokuGenpon ")
        sb.Append("where JimushoID = @JimushoID ")
        ' All rows returned share one JimushoID, so this sort leaves their relative order to the
        ' database.
        sb.Append("ORDER BY ")
        sb.Append("JimushoID")
        pc.Add("@JimushoID", JimushoID)

        ' With no connection, the overload that takes no con or trans is called. Otherwise both
        ' are handed to the overload that takes them, and trans may still be Nothing there.
        If con Is Nothing Then
            Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoInyoKamokuGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoInyoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, _
         ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, _
         ByVal InyoKamokuKbn As String, ByVal InyoKamokuNaibuID As String, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
         , Optional ByVal DataVersion As Integer = 0 _
         ) As DataSet

        ' Fetches rows that match all seven key columns, joined by AND, and orders them by the
        ' same seven columns. For example, ChohyoNumber 2 with HyoKbn 1 leaves out a row whose
        ' HyoKbn is 0 even when every other part matches.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder
        sb.Append("SELECT * ")
        sb.Append("FROM  M_ZaiChohyoInyoKamokuGenpon ")
        sb.Append("where JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ")
        sb.Append("AND ")
        sb.Append("ChohyoNumber = @ChohyoNumber ")
        sb.Append("AND ")
        sb.Append("HyoKbn = @HyoKbn ")
        sb.Append("AND ")
        sb.Append("GyoRenban = @GyoRenban ")
        sb.Append("AND ")
        sb.Append("InyoKamokuKbn = @InyoKamokuKbn ")
        sb.Append("AND ")
        sb.Append("InyoKamokuNaibuID = @InyoKamokuNaibuID ")
        sb.Append("ORDER BY ")
        sb.Append("JimushoID, ")
        sb.Append("KamokuTaikeiNaibuID, ")
        sb.Append("ChohyoNumber, ")
        sb.Append("HyoKbn, ")
        sb.Append("GyoRenban, ")
        sb.Append("InyoKamokuKbn, ")
        sb.Append("InyoKamokuNaibuID")
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        pc.Add("@ChohyoNumber", ChohyoNumber)
        pc.Add("@HyoKbn", HyoKbn)
        pc.Add("@GyoRenban", GyoRenban)
        ' InyoKamokuKbn and InyoKamokuNaibuID are taken as String, unlike the integer key parts
        ' before them.
        pc.Add("@InyoKamokuKbn", InyoKamokuKbn)
        pc.Add("@InyoKamokuNaibuID", InyoKamokuNaibuID)

        If con Is Nothing Then
            Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoInyoKamokuGenponSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoInyoKamokuGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットの型取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiChohyoInyoKamokuGenponSet() As DataSet
        ' This is the factory handed to ExecSelect, and it supplies an empty typed dataset.
        ' CaseSensitive = True makes string comparisons in its tables' filtering, sorting and
        ' constraints tell case apart, so "Abc" and "abc" count as different values.
        Dim ds As New ZaiChohyoInyoKamokuGenponData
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
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.InsertInfo
        ' Inserts go through the base InsertInfoBulkCopy rather than the base InsertInfo, with
        ' every argument forwarded unchanged; an empty UserID stays empty.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function
#End Region

#Region "UPDATE処理"

    ''' <summary>
    ''' データセット内のデータを更新する。
    ''' </summary>
    ''' <param name="ds">更新するデータセット</param>
    ''' <param name="con">SQL接続文字列</param>
    ''' <param name="trans">トランザクション</param>
    ''' <remarks>
    ''' データセット内のデータが更新される時に使用する。
    ''' </remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacGenponInterface.UpdateInfo
        ' There is no table-specific logic here: the base UpdateInfo does the work with the same
        ' five arguments.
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
            ) As Integer Implements ZaiDacGenponInterface.DeleteInfo
        ' Removes every row for the JimushoID across all KamokuTaikeiNaibuID values. The return
        ' value is whatever ExecDelete yields.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder
        sb.Append("DELETE FROM M_ZaiChohyoInyoKamokuGenpon ")
        sb.Append("WHERE (JimushoID = @JimushoID) ")
        pc.Add("@JimushoID", JimushoID)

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
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, _
        ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal GyoRenban As Integer, _
        ByVal InyoKamokuKbn As String, ByVal InyoKamokuNaibuID As String, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        ) As Integer

        ' Deletes only rows that match all seven key parts. This is the same key set the
        ' seven-argument SelectInfo reads, so rows found there can be removed here with the same
        ' values.
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder
        sb.Append("DELETE FROM M_ZaiChohyoInyoKamokuGenpon ")
        sb.Append("WHERE (JimushoID = @JimushoID) ")
        sb.Append("AND ")
        sb.Append("(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) ")
        sb.Append("AND ")
        sb.Append("(ChohyoNumber = @ChohyoNumber) ")
        sb.Append("AND ")
        sb.Append("(HyoKbn = @HyoKbn) ")
        sb.Append("AND ")
        sb.Append("(GyoRenban = @GyoRenban) ")
        sb.Append("AND ")
        sb.Append("(InyoKamokuKbn = @InyoKamokuKbn) ")
        sb.Append("AND ")
        sb.Append("(InyoKamokuNaibuID = @InyoKamokuNaibuID)")
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        pc.Add("@ChohyoNumber", ChohyoNumber)
        pc.Add("@HyoKbn", HyoKbn)
        pc.Add("@GyoRenban", GyoRenban)
        pc.Add("@InyoKamokuKbn", InyoKamokuKbn)
        pc.Add("@InyoKamokuNaibuID", InyoKamokuNaibuID)

        If con Is Nothing Then
            Return ExecDelete(sb.ToString(), pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sb.ToString(), pc, DataVersion)
        End If
    End Function
#End Region

#Region "GENPON DELETE処理(システム内部用)"
    ''' <summary>
    ''' データ削除(システム内部用)
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks>科目体系原本の削除時に使用する。</remarks>
    Public Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer _
            , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements ZaiDacGenponInterface.GenponDeleteInfo

        ' The table name is passed as a literal so the shared base routine knows which table to
        ' work on for this KamokuTaikeiNaibuID. It must stay equal to the table named in the SQL
        ' above.
        Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiChohyoInyoKamokuGenpon", con, trans, DataVersion)
    End Function

#End Region

End Class
