' Reads, inserts, updates and deletes rows of the M_ZaiBasicCheckControl table, keyed by office ID
' and CheckType. Reads and deletes build parameterized SQL here and run it through the base
' ExecSelect or ExecDelete, using the caller's connection and transaction only when a connection
' is supplied. Inserts and updates are passed to the base class unchanged. Selected rows come back
' in a new, case-sensitive ZaiBasicCheckControlData built by a factory delegate. Reads and deletes
' each have two overloads: one covering every row of the office, the other narrowed to a single
' CheckType.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Dacです。
''' </summary>
''' <remarks></remarks>
Public Class ZaiBasicCheckControlDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティ"
    ''' <summary>
    ''' TypeDataSetId.
    ''' </summary>
    ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Matches the class name of the DataSet built by GetZaiBasicCheckControlSet.
            Return "ZaiBasicCheckControlData"
        End Get
    End Property
#End Region

#Region "Get"
    ''' <summary>
    ''' 基本チェック制御を取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim Parameters As New DacBase.ParameterCollection
        ' This is the ZaiDacInterface implementation. The WHERE clause filters on JimushoID alone,
        ' so the office's rows for every CheckType are returned.
        Dim Sql As String = ""
        Sql += "SELECT * "
        Sql += "FROM  M_ZaiBasicCheckControl "
        Sql += "where JimushoID = @JimushoID "
        ' JimushoID is fixed by the filter, so CheckType is what actually orders the rows,
        ' compared under the column's collation.
        Sql += "ORDER BY "
        Sql += "JimushoID, "
        Sql += "CheckType"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            ' Without a connection, the base overload that takes none is called and trans goes
            ' unused; with one, both are forwarded.
            Return MyBase.ExecSelect(Sql, Parameters, New DacBase.GetDataSet(AddressOf GetZaiBasicCheckControlSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, Sql, Parameters, New DacBase.GetDataSet(AddressOf GetZaiBasicCheckControlSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 基本チェック制御を取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="CheckType">チェック方式</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal CheckType As String, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim Parameters As New DacBase.ParameterCollection
        ' Overload resolution sends a String second argument here and an Integer to the first
        ' overload, so a CheckType held in an Integer variable would reach the office-wide query
        ' instead.
        Dim Sql As String = ""
        Sql += "SELECT * "
        Sql += "FROM  M_ZaiBasicCheckControl "
        Sql += "where JimushoID = @JimushoID "
        Sql += "AND "
        ' Narrows the result to one CheckType within the office; this SQL match uses the column's
        ' collation, not the DataSet's CaseSensitive setting.
        Sql += "CheckType = @CheckType "
        Sql += "ORDER BY "
        Sql += "JimushoID, "
        Sql += "CheckType"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)
        ' The names must match the @ placeholders above; values are never concatenated into the
        ' SQL text.
        Parameters.Add("@CheckType", CheckType)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            Return MyBase.ExecSelect(Sql, Parameters, New DacBase.GetDataSet(AddressOf GetZaiBasicCheckControlSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, Sql, Parameters, New DacBase.GetDataSet(AddressOf GetZaiBasicCheckControlSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 新規作成したデータセットを返します。
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetZaiBasicCheckControlSet() As System.Data.DataSet

        ' Handed to ExecSelect through the GetDataSet delegate; each call produces a new DataSet,
        ' so separate reads never share tables.
        Dim ds As ZaiBasicCheckControlData = New ZaiBasicCheckControlData()
        ds.CaseSensitive = True  ''データセットは大文字小文字を区別します。

        Return ds

    End Function
#End Region

#Region "INSERT"
    ''' <summary>
    ''' 基本チェック制御を登録します。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>登録件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Passes every argument, UserID included, unchanged to the base InsertInfo and returns its
        ' result; no checks are added in this class.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function
#End Region

#Region "UPDATE"
    ''' <summary>
    ''' 基本チェック制御を更新します。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Hands everything to the base UpdateInfo in the same way and returns whatever it reports.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function
#End Region

#Region "DELETE"
    ''' <summary>
    ''' 基本チェック制御を削除します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim Parameters As New DacBase.ParameterCollection
        ' Deletes every row of the office, whatever its CheckType, since the WHERE clause names
        ' JimushoID only; the bound @JimushoID is the only parameter.
        Dim Sql As String = ""

        Sql += "DELETE FROM  M_ZaiBasicCheckControl "
        Sql += "WHERE (JimushoID = @JimushoID) "

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            ' Returns ExecDelete's result as is; trans is used only together with a supplied con.
            Return MyBase.ExecDelete(Sql, Parameters, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, Sql, Parameters, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 基本チェック制御を削除します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="CheckType">チェック方式</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal CheckType As String, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim Parameters As New DacBase.ParameterCollection
        ' Removes only the rows whose office and CheckType both match; for example office A with
        ' CheckType X leaves office A's other CheckTypes and other offices' X rows in place.
        Dim Sql As String = ""

        Sql += "DELETE FROM  M_ZaiBasicCheckControl "
        Sql += "WHERE (JimushoID = @JimushoID) "
        Sql += "AND "
        Sql += "(CheckType = @CheckType)"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)
        ' Both parameter names must match the placeholders in the DELETE text above.
        Parameters.Add("@CheckType", CheckType)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            ' Uses the same dispatch as the office-wide delete: the connection-less ExecDelete
            ' unless con is given.
            Return MyBase.ExecDelete(Sql, Parameters, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, Sql, Parameters, DataVersion)
        End If

    End Function
#End Region

End Class
