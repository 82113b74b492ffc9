' Provides read access to the V_ZaiShiwakeDenpyoOutputBase view, returning results in a
' VZaiShiwakeDenpyoData DataSet. Each SelectInfo overload builds a parameterized query on office
' and internal ID, optionally narrowed to one serial number or to a list of them. The query goes
' to the base ExecSelect along with a delegate that creates the empty, case-sensitive DataSet. A
' supplied connection is used with the given transaction; otherwise the base overload that takes
' neither is called. Insert, update and delete always throw.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Dacクラスです。
''' </summary>
''' <remarks>
''' </remarks>
Public Class VZaiShiwakeDenpyoOutputBaseDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "定数"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' TypeDataSetId.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Uses the same ID as the input-view DAC because both read into VZaiShiwakeDenpyoData;
            ' the string matches the class that GetVZaiShiwakeDenpyoSet creates.
            Return "VZaiShiwakeDenpyoData"
        End Get
    End Property
#End Region

#Region "SELECT"
    ''' <summary>
    ''' 仕訳伝票を取得します。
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
        ' This is the ZaiDacInterface.SelectInfo implementation and fetches all rows for one
        ' office and internal ID. Fragments carry trailing spaces so keywords stay separated once
        ' joined, e.g. "NaibuID = @NaibuID " followed by "ORDER BY ".
        Dim Sql As String = ""
        Sql += "SELECT * "
        Sql += "FROM V_ZaiShiwakeDenpyoOutputBase "
        Sql += "where JimushoID = @JimushoID "
        Sql += "AND "
        Sql += "NaibuID = @NaibuID "
        ' Both sort columns are pinned by the WHERE clause, so the order among the returned rows
        ' is decided by the server; callers that need an order must sort the rows themselves.
        Sql += "ORDER BY "
        Sql += "JimushoID, "
        Sql += "NaibuID"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)
        ' Parameter names must match the placeholders in the SQL text above, including the @
        ' prefix.
        Parameters.Add("@NaibuID", NaibuID)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            ' The connection-less overload is used only when con is Nothing, and in that case a
            ' trans passed without con is not used.
            Return MyBase.ExecSelect(Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳伝票を取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="SerialNumber">シリアル番号</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal SerialNumber As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim Parameters As New DacBase.ParameterCollection
        ' Chosen over the list overload when SerialNumber is an Integer; for example NaibuID 3
        ' with SerialNumber 7 returns only view rows with that exact key triple.
        Dim Sql As String = ""
        Sql += "SELECT * "
        Sql += "FROM V_ZaiShiwakeDenpyoOutputBase "
        Sql += "where JimushoID = @JimushoID "
        Sql += "AND "
        Sql += "NaibuID = @NaibuID "
        Sql += "AND "
        ' The added condition on SerialNumber is the only difference from the two-key query.
        Sql += "SerialNumber = @SerialNumber "
        Sql += "ORDER BY "
        Sql += "JimushoID, "
        Sql += "NaibuID, "
        Sql += "SerialNumber"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)
        Parameters.Add("@NaibuID", NaibuID)
        Parameters.Add("@SerialNumber", SerialNumber)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            Return MyBase.ExecSelect(Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳伝票を取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="serialNumbers">シリアル番号[カンマ区切]</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal serialNumbers As String, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim sql As StringBuilder = New StringBuilder
        ' A single batch: a table variable holds the split serial numbers, and the final SELECT
        ' keeps the view rows whose SerialNumber appears there.
        Dim parameters As DacBase.ParameterCollection = New DacBase.ParameterCollection

        ' The INT column requires every value produced by UF_FwkSplitText to convert to an
        ' integer, and INSERT ... SELECT * requires a one-column result; either mismatch makes the
        ' batch fail at the INSERT.
        sql.Append("DECLARE @SerialNumber TABLE (SerialNumber INT);")
        sql.Append("INSERT @SerialNumber ")
        sql.Append("    SELECT * FROM dbo.UF_FwkSplitText(@SerialNumbers);")
        sql.Append("SELECT  t0.* FROM V_ZaiShiwakeDenpyoOutputBase AS t0 ")
        sql.Append("WHERE   t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        ' Matching through EXISTS rather than a join means duplicates in the list do not multiply
        ' rows: a list that yields 4 and 4 returns each matching row once.
        sql.Append("        EXISTS (SELECT * FROM @SerialNumber AS t1 WHERE t1.SerialNumber=t0.SerialNumber) ")
        sql.Append("ORDER BY t0.JimushoID, t0.NaibuID, t0.SerialNumber;")
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        ' Nothing is replaced by an empty string so the parameter is bound with a string value
        ' rather than a null.
        parameters.Add("@SerialNumbers", If(serialNumbers, ""))

        If con Is Nothing Then
            Return MyBase.ExecSelect(sql.ToString(), parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql.ToString(), parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットを返します。
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetVZaiShiwakeDenpyoSet() As System.Data.DataSet

        ' Creates a new DataSet on each call, so separate queries do not share result tables; the
        ' existing setting makes DataSet string comparisons case-sensitive.
        Dim ds As VZaiShiwakeDenpyoData = New VZaiShiwakeDenpyoData()
        ds.CaseSensitive = True  ''データセットは大文字小文字を区別します。

        Return ds

    End Function
#End Region

#Region "INSERT"
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Rejects the call before using ds or the connection, so nothing is ever written to the
        ' view through this class.
        Throw New Exception("Viewに対してInsertは対応していません。")

    End Function
#End Region

#Region "UPDATE"
    ''' <summary>
    ''' Updateです。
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
        ' Throws in the same way as InsertInfo, ignoring every argument.
        Throw New Exception("Viewに対してUpdateは対応していません。")

    End Function
#End Region

#Region "DELETE"
    ''' <summary>
    ''' Deleteです。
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

        ' Throws for any office and internal ID; no DELETE statement is ever built here.
        Throw New Exception("Viewに対してDeleteは対応していません。")

    End Function
#End Region

End Class
