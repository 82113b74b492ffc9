' Reads, inserts, updates and deletes rows of M_ZaiChohyoOrderGenpon, and exposes the
' ZaiDacGenponInterface members. The detailed select and delete key on KamokuTaikeiNaibuID with
' ChohyoNumber, HyoKbn and Renban, while the interface-level select and delete work on a whole
' JimushoID. Each builds parameterized SQL and calls ExecSelect or ExecDelete, choosing the
' overload by whether a connection was given. Selects pass GetZaiChohyoOrderGenponSet as the
' factory for a case-sensitive ZaiChohyoOrderGenponData. Inserts, updates and the
' KamokuTaikeiNaibuID-wide GenponDeleteInfo are forwarded to base-class methods.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.IDac
Imports Jalnorex.Ixvorio.Framework.FwBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiChohyoOrderGenponDac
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
               ' This is the same text as the name of the typed dataset class that
               ' GetZaiChohyoOrderGenponSet creates.
               Return "ZaiChohyoOrderGenponData"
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
           ' Only JimushoID is bound, so rows for every KamokuTaikeiNaibuID under that JimushoID
           ' come back together.
           Dim pc As New ParameterCollection
           Dim sb As New StringBuilder
           sb.Append("SELECT * ")
           sb.Append("FROM  M_ZaiChohyoOrderGenpon ")
           sb.Append("where JimushoID = @JimushoID ")
           sb.Append("ORDER BY ")
           ' Every row shares the JimushoID, so this sort leaves the order within the result to
           ' the database.
           sb.Append("JimushoID")
           pc.Add("@JimushoID", JimushoID)

           ' Without con, the overload lacking con and trans is called. With it, both are passed
           ' on, and trans may be Nothing.
           If con Is Nothing Then
               Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoOrderGenponSet, DataVersion)
           Else
               Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoOrderGenponSet, DataVersion)
           End If
       End Function

       ''' <summary>
       ''' データセットの取得
       ''' </summary>
       ''' <returns></returns>
       ''' <remarks></remarks>
       Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, _
            ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal Renban As Integer _
            , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As DataSet

           ' Returns rows whose five key parts all equal the arguments. For example,
           ' KamokuTaikeiNaibuID 5, ChohyoNumber 2, HyoKbn 1 and Renban 3 keep only rows with
           ' exactly those values, sorted by the same columns.
           Dim pc As New ParameterCollection
           Dim sb As New StringBuilder
           sb.Append("SELECT * ")
           sb.Append("FROM  M_ZaiChohyoOrderGenpon ")
           sb.Append("where JimushoID = @JimushoID ")
           sb.Append("AND ")
           sb.Append("KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ")
           sb.Append("AND ")
           sb.Append("ChohyoNumber = @ChohyoNumber ")
           sb.Append("AND ")
           sb.Append("HyoKbn = @HyoKbn ")
           sb.Append("AND ")
           sb.Append("Renban = @Renban ")
           sb.Append("ORDER BY ")
           sb.Append("JimushoID, ")
           sb.Append("KamokuTaikeiNaibuID, ")
           sb.Append("ChohyoNumber, ")
           sb.Append("HyoKbn, ")
           sb.Append("Renban")
           ' Each value goes in under a name that must match its placeholder in the SQL above, so
           ' renaming only one side breaks the binding.
           pc.Add("@JimushoID", JimushoID)
           pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
           pc.Add("@ChohyoNumber", ChohyoNumber)
           pc.Add("@HyoKbn", HyoKbn)
           pc.Add("@Renban", Renban)

           If con Is Nothing Then
               Return ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoOrderGenponSet, DataVersion)
           Else
               Return ExecSelect(con, trans, sb.ToString(), pc, AddressOf GetZaiChohyoOrderGenponSet, DataVersion)
           End If
       End Function

       ''' <summary>
       ''' データセットの型取得
       ''' </summary>
       ''' <returns></returns>
       ''' <remarks></remarks>
       Private Function GetZaiChohyoOrderGenponSet() As DataSet
           ' This is the factory for ExecSelect. CaseSensitive = True makes string filtering,
           ' sorting and constraint checks in the dataset case-sensitive.
           Dim ds As New ZaiChohyoOrderGenponData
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
           ' Inserts use the base InsertInfoBulkCopy with the arguments unchanged.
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
           ' The base UpdateInfo does the work, and nothing here is table-specific.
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
           ' Clears every row for the JimushoID across all KamokuTaikeiNaibuID, ChohyoNumber,
           ' HyoKbn and Renban values, which is much wider than the five-key overload below.
           Dim pc As New ParameterCollection
           Dim sb As New StringBuilder

           sb.Append("DELETE FROM  M_ZaiChohyoOrderGenpon ")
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
            ByVal ChohyoNumber As Integer, ByVal HyoKbn As Integer, ByVal Renban As Integer _
           , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
           ) As Integer
           ' Deletes only rows that match all five key parts, the same set the five-argument
           ' SelectInfo returns for these values.
           Dim pc As New ParameterCollection
           Dim sb As New StringBuilder

           sb.Append("DELETE FROM  M_ZaiChohyoOrderGenpon ")
           sb.Append("WHERE (JimushoID = @JimushoID) ")
           sb.Append("AND ")
           sb.Append("(KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID) ")
           sb.Append("AND ")
           sb.Append("(ChohyoNumber = @ChohyoNumber) ")
           sb.Append("AND ")
           sb.Append("(HyoKbn = @HyoKbn) ")
           sb.Append("AND ")
           sb.Append("(Renban = @Renban)")
           pc.Add("@JimushoID", JimushoID)
           pc.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
           pc.Add("@ChohyoNumber", ChohyoNumber)
           pc.Add("@HyoKbn", HyoKbn)
           pc.Add("@Renban", Renban)

           ' Both paths bind the same parameters; the only difference is whether con and trans are
           ' passed.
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
           ' The table name literal tells the shared base routine which table to work on for this
           ' JimushoID and KamokuTaikeiNaibuID. It must equal the table named in this class's SQL,
           ' or the routine would act on another table.
           Return MyBase.GenponDeleteInfo(JimushoID, KamokuTaikeiNaibuID, "M_ZaiChohyoOrderGenpon", con, trans, DataVersion)
       End Function

#End Region

End Class
