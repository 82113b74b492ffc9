' Reads rows of the V_ZaiShiwakeJishoMeisai view into a VZaiShiwakeJishoMeisaiData DataSet,
' filtered by office and internal ID and, in the second overload, by JishoID. Both SelectInfo
' overloads pass parameterized SQL and a DataSet factory delegate to the base ExecSelect. They use
' the caller's connection and transaction only when a connection is supplied. The insert, update
' and delete members touch no data and return 0, unlike the voucher-view DACs, which throw.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Dacクラスです。
''' </summary>
''' <remarks>
''' </remarks>
Public Class VZaiShiwakeJishoMeisaiDac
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
            ' Matches the class name of the DataSet created by GetVZaiShiwakeJishoMeisaiSet.
            Return "VZaiShiwakeJishoMeisaiData"
        End Get
    End Property
#End Region

#Region "SELECT"
    ''' <summary>
    ''' 仕訳辞書明細を取得します。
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
        ' This is the interface SelectInfo and returns every view row for the office and internal
        ' ID. With both sort columns fixed by the filter, the order of rows within the result is
        ' up to the server.
        Dim Sql As String = ""
        Sql += "SELECT * "
        Sql += "FROM V_ZaiShiwakeJishoMeisai "
        Sql += "where JimushoID = @JimushoID "
        Sql += "AND "
        Sql += "NaibuID = @NaibuID "
        Sql += "ORDER BY "
        Sql += "JimushoID, "
        Sql += "NaibuID"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)
        Parameters.Add("@NaibuID", NaibuID)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            Return MyBase.ExecSelect(Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeJishoMeisaiSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeJishoMeisaiSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳辞書明細を取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="JishoID">辞書ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               ByVal JishoID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim Parameters As New DacBase.ParameterCollection
        ' Chosen when a third Integer argument is given; for example JishoID 2 limits the result
        ' to rows with that JishoID, still within the office and internal ID.
        Dim Sql As String = ""

        Sql += "SELECT * "
        Sql += "FROM V_ZaiShiwakeJishoMeisai "
        Sql += "where JimushoID = @JimushoID "
        Sql += "AND "
        Sql += "NaibuID = @NaibuID "
        Sql += "AND "
        Sql += "JishoID = @JishoID "
        ' JishoID is also fixed by the WHERE clause, so none of the three sort keys varies among
        ' the returned rows.
        Sql += "ORDER BY "
        Sql += "JimushoID, "
        Sql += "NaibuID, "
        Sql += "JishoID"

        'パラメータ設定 
        Parameters.Add("@JimushoID", JimushoID)
        Parameters.Add("@NaibuID", NaibuID)
        ' The three parameter names must match the @ placeholders in the SQL text above.
        Parameters.Add("@JishoID", JishoID)

        '''-------------------------------------------------------------------------------------
        ''' SQL文発行用メソッドの呼び出し
        '''-------------------------------------------------------------------------------------
        If con Is Nothing Then
            ' trans is passed on only when con is set; without con, the base overload taking
            ' neither is called.
            Return MyBase.ExecSelect(Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeJishoMeisaiSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, Sql, Parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeJishoMeisaiSet), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットを返します。
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetVZaiShiwakeJishoMeisaiSet() As System.Data.DataSet

        ' A new case-sensitive DataSet is created on each call through the GetDataSet delegate.
        Dim ds As VZaiShiwakeJishoMeisaiData = New VZaiShiwakeJishoMeisaiData()
        ds.CaseSensitive = True  ''データセットは大文字小文字を区別します。

        Return ds

    End Function
#End Region

#Region "INSERT"
    ''' <summary>
    ''' Insertです。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Returns 0 without reading ds or opening anything, so callers going through
        ' ZaiDacInterface see zero rows affected and no error.
        Return 0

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
        ' Like InsertInfo, this does no database work and reports 0.
        Return 0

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

        ' Returns 0 without issuing a DELETE; to the caller this looks the same as a delete that
        ' matched no rows.
        Return 0

    End Function
#End Region

End Class
