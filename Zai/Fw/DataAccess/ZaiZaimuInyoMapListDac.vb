' Reads and deletes rows of the M_ZaiZaimuInyoMapList table, and passes inserts and updates on to
' ZaiDacBase. The selects build parameterised SQL, then call ExecSelect with a delegate to
' GetZaiZaimuInyoMapListSet, which yields a new case-sensitive ZaiZaimuInyoMapListData for each
' result. Each select and delete picks the ExecSelect or ExecDelete overload by whether a
' connection was supplied, and forwards trans only in that case. The interface-bound members work
' on a whole JimushoID. The extra overloads narrow to one KamokuTaikeiID and YosoKbn pair.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Base
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Public Class ZaiZaimuInyoMapListDac
	Inherits ZaiDacBase
       Implements ZaiDacInterface

#Region "定数"
#End Region

	''' <summary>
	''' データセット識別子
	''' </summary>
       Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
		Get
               ' Matches the name of the typed dataset class created in GetZaiZaimuInyoMapListSet.
               Return "ZaiZaimuInyoMapListData"
		End Get
	End Property

	'-----------------------------------------------------------------------
	' SelectInfo（主キーでの取得）
	'-----------------------------------------------------------------------
	''' <summary>
	''' 情報の取得
	''' </summary>
	Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0 _
                                            ) As DataSet Implements ZaiDacInterface.SelectInfo

           ' SQL text and parameters are locals, rebuilt on every call.
           Dim param As New DacBase.ParameterCollection
           Dim sql As String = ""

           ' SQL文の作成
           sql += "SELECT * "
           sql += "FROM M_ZaiZaimuInyoMapList "
           ' Filters on JimushoID alone, so every row with that value is returned. Ordering by the
           ' same pinned column leaves the order within the result to the server.
           sql += "where JimushoID = @JimushoID "
           sql += "ORDER BY "
           sql += "JimushoID"

           ' パラメータの設定
           param.Add("@JimushoID", JimushoID)

           ' SQLを実行
           If (con Is Nothing) Then
               ' When con is Nothing the transaction argument is not passed on. With a connection,
               ' trans goes through as given, Nothing included.
               Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiZaimuInyoMapListSet), DataVersion)
           Else
               Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiZaimuInyoMapListSet), DataVersion)
           End If

       End Function

       '-----------------------------------------------------------------------
       ' SelectInfo（主キーでの取得）
       '-----------------------------------------------------------------------
       ''' <summary>
       ''' 情報の取得
       ''' </summary>
       Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                            ByVal KamokuTaikeiID As Integer, _
                                            ByVal YosoKbn As String, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0 _
                                            ) As DataSet

           ' Not part of ZaiDacInterface, so it is callable only on this class. KamokuTaikeiID
           ' arrives as an Integer and is added to param as one, while JimushoID and YosoKbn are
           ' strings.
           Dim param As New DacBase.ParameterCollection
           Dim sql As String = ""

           ' SQL文の作成
           sql += "SELECT * "
           sql += "FROM M_ZaiZaimuInyoMapList "
           sql += "where JimushoID = @JimushoID "
           sql += "AND "
           sql += "KamokuTaikeiID = @KamokuTaikeiID "
           sql += "AND "
           sql += "YosoKbn = @YosoKbn "
           sql += "ORDER BY "
           sql += "JimushoID, "
           sql += "KamokuTaikeiID, "
           ' JimushoID, KamokuTaikeiID and YosoKbn are all pinned by equality, so every ORDER BY
           ' column is constant across the result.
           sql += "YosoKbn"

           ' パラメータの設定
           param.Add("@JimushoID", JimushoID)
           ' These names must match @KamokuTaikeiID and @YosoKbn in the WHERE text above.
           param.Add("@KamokuTaikeiID", KamokuTaikeiID)
           param.Add("@YosoKbn", YosoKbn)

           ' SQLを実行
           If (con Is Nothing) Then
               Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiZaimuInyoMapListSet), DataVersion)
           Else
               Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiZaimuInyoMapListSet), DataVersion)
           End If

       End Function

	'-----------------------------------------------------------------------
	' データセットの取得
	'-----------------------------------------------------------------------
	''' <summary>
	''' データセットの取得
	''' </summary>
       Private Function GetZaiZaimuInyoMapListSet() As DataSet

           ' Invoked through the GetDataSet delegate given to ExecSelect. It creates a new dataset
           ' per call, so results never share an instance.
           Dim ds As New ZaiZaimuInyoMapListData
		' String comparisons within the dataset, such as Select, filters, sorts and unique
		' constraints, treat 'x' and 'X' as different values.
		ds.CaseSensitive = True

		Return ds

	End Function

	'-----------------------------------------------------------------------
	' InsertInfo
	'-----------------------------------------------------------------------
	''' <summary>
	''' 情報の登録
	''' </summary>
	''' <param name="ds">対象のデータセット</param>
	''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
	''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
	''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
	''' <returns>影響を受けたテーブルの行数</returns>
	Overrides Overloads Function InsertInfo(ByVal ds As DataSet, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0, _
                                               Optional ByVal UserID As String = "" _
                                               ) As Integer Implements ZaiDacInterface.InsertInfo

           ' Binds ZaiDacBase.InsertInfo to ZaiDacInterface.InsertInfo without adding behaviour.
           ' The base result is returned unchanged.
           Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

       End Function

	'-----------------------------------------------------------------------
	' UpdateInfo
	'-----------------------------------------------------------------------
	''' <summary>
	''' 情報の更新
	''' </summary>
	''' <param name="ds">対象のデータセット</param>
	''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
	''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
	''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
	''' <returns>影響を受けたテーブルの行数</returns>
	Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0, _
                                               Optional ByVal UserID As String = "" _
                                               ) As Integer Implements ZaiDacInterface.UpdateInfo

           ' Binds ZaiDacBase.UpdateInfo to ZaiDacInterface.UpdateInfo in the same way.
           Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
       End Function


       '-----------------------------------------------------------------------
       ' DeleteInfo（主キーの指定なし）
       '-----------------------------------------------------------------------
       ''' <summary>
       ''' 情報の削除
       ''' </summary>
       Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal NaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0 _
                                            ) As Integer Implements ZaiDacInterface.DeleteInfo

           ' parameter and sql
           Dim param As New DacBase.ParameterCollection
           ' Deletes every row with this JimushoID in one statement. The affected count comes back
           ' from ExecDelete.
           Dim sql As String = ""

           ' SQL文の作成
           sql += "DELETE FROM M_ZaiZaimuInyoMapList "
           sql += "WHERE (JimushoID = @JimushoID) "


           ' パラメータの設定
           param.Add("@JimushoID", JimushoID)

           ' SQLを実行
           If (con Is Nothing) Then
               Return ExecDelete(sql, param, DataVersion)
           Else
               Return ExecDelete(con, trans, sql, param, DataVersion)
           End If

       End Function

       '-----------------------------------------------------------------------
       ' DeleteInfo（主キー指定）
       '-----------------------------------------------------------------------
       ''' <summary>
       ''' 情報の削除
       ''' </summary>
       Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                            ByVal KamokuTaikeiID As Integer, _
                                            ByVal YosoKbn As String, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0 _
                                            ) As Integer

           ' parameter and sql
           Dim param As New DacBase.ParameterCollection
           ' Deletes only rows matching JimushoID, KamokuTaikeiID and YosoKbn. This overload is
           ' not bound to the interface.
           Dim sql As String = ""

           ' SQL文の作成
           sql += "DELETE FROM M_ZaiZaimuInyoMapList "
           sql += "WHERE (JimushoID = @JimushoID) "
           sql += "AND "
           sql += "(KamokuTaikeiID = @KamokuTaikeiID) "
           sql += "AND "
           sql += "(YosoKbn = @YosoKbn) "

           ' パラメータの設定
           param.Add("@JimushoID", JimushoID)
           param.Add("@KamokuTaikeiID", KamokuTaikeiID)
           param.Add("@YosoKbn", YosoKbn)


           ' SQLを実行
           If (con Is Nothing) Then
               ' Passing con and trans lets this delete commit or roll back with other work on the
               ' caller's transaction. Without con, trans is not passed on.
               Return ExecDelete(sql, param, DataVersion)
           Else
               Return ExecDelete(con, trans, sql, param, DataVersion)
           End If

       End Function

   End Class
