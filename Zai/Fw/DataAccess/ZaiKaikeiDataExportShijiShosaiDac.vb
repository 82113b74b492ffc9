' Reads and deletes detail rows of M_ZaiKaikeiDataExportShijiShosai at two levels: a whole office
' (JimushoID), or one row picked by office, SerialNumber and ShosaiSerialNumber together. Inserts
' and updates pass straight to ZaiDacBase. Every query method builds its SQL from fragments and
' binds keys as named parameters. It then calls the ExecSelect or ExecDelete overload without a
' connection, or the one taking the caller's SqlConnection and SqlTransaction. Reads use
' GetZaiKaikeiDataExportShijiShosaiSet so that ExecSelect gets a new case-sensitive
' ZaiKaikeiDataExportShijiShosaiData per call. The three-key overloads are not part of
' ZaiDacInterface and are reachable only through this class.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 会計データ出力指示詳細テーブル　データアクセスオブジェクト
''' </summary>
''' <remarks></remarks>
Public Class ZaiKaikeiDataExportShijiShosaiDac
    Inherits ZaiDacBase

    Implements ZaiDacInterface


    ''' <summary>
    ''' データセットのテーブル識別子
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Equals the class name of the typed dataset built by
            ' GetZaiKaikeiDataExportShijiShosaiSet.
            Return "ZaiKaikeiDataExportShijiShosaiData"
        End Get
    End Property

    '--------------------------------------------------------------'
    '主キーより対象を抽出するSELECT
    '--------------------------------------------------------------'
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Holds the named values for the @ placeholders, and each name added must match its
        ' placeholder.
        Dim parameters As New DacBase.ParameterCollection


        '------------------------'
        'SQL文を作成
        '------------------------'

        Dim strSQL As String = ""
        ' Each fragment ends in a space so the concatenated text does not run words together.
        strSQL += "SELECT * "
        strSQL += "FROM M_ZaiKaikeiDataExportShijiShosai "
        ' Office is the only condition, so every detail row of the office comes back across all
        ' SerialNumber and ShosaiSerialNumber values.
        strSQL += "where JimushoID = @JimushoID "
        strSQL += "ORDER BY "
        strSQL += "JimushoID"

        parameters.Add("@JimushoID", JimushoID) '

        ' The overload is chosen by whether a connection was given; trans is passed through as it
        ' stands alongside con.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' Overloads SelectInfo by argument count: two integers plus the office select this version.
    ''' For office "A" with SerialNumber 2 and ShosaiSerialNumber 5, only rows matching all three
    ''' values are returned.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal SerialNumber As Integer, _
                               ByVal ShosaiSerialNumber As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As DataSet
        Dim parameters As New DacBase.ParameterCollection


        '------------------------'
        'SQL文を作成
        '------------------------'

        Dim strSQL As String = ""
        strSQL += "SELECT * "
        strSQL += "FROM M_ZaiKaikeiDataExportShijiShosai "
        strSQL += "where JimushoID = @JimushoID "
        strSQL += "AND "
        strSQL += "SerialNumber = @SerialNumber "
        strSQL += "AND "
        ' All three conditions must hold, and the ORDER BY repeats the same keys in the same
        ' order.
        strSQL += "ShosaiSerialNumber = @ShosaiSerialNumber "
        strSQL += "ORDER BY "
        strSQL += "JimushoID, "
        strSQL += "SerialNumber, "
        strSQL += "ShosaiSerialNumber"

        ' Parameters are bound by name, so the order of these Add calls does not have to follow
        ' the SQL text.
        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@SerialNumber", SerialNumber) '
        parameters.Add("@ShosaiSerialNumber", ShosaiSerialNumber) '

        ' Uses the same branching as the office-level read, so a caller inside a transaction must
        ' supply both con and trans.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKaikeiDataExportShijiShosaiのDataSet取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKaikeiDataExportShijiShosaiSet() As DataSet
        ' A new dataset is created for each call and handed to ExecSelect through the delegate.
        Dim ds As New ZaiKaikeiDataExportShijiShosaiData

        ' With CaseSensitive set, DataTable.Select, filters and unique constraints in this DataSet
        ' treat "a" and "A" as different values.
        ds.CaseSensitive = True
        Return ds

    End Function


    '--------------------------------------------------------------'
    '追加用SQL文を作成する。
    '--------------------------------------------------------------'
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "" _
                    ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Goes through the base InsertInfo with every argument unchanged and returns its Integer
        ' result.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '--------------------------------------------------------------'
    '更新用SQL文を作成する。
    '--------------------------------------------------------------'
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "" _
                    ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates likewise go through the base UpdateInfo untouched.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '------------------------------'
    '指定した条件で削除する
    '------------------------------'
    Function DeleteInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        ' With no condition other than the office, every detail row of the office is removed at
        ' once.
        strSQL += "DELETE FROM M_ZaiKaikeiDataExportShijiShosai "
        strSQL += "WHERE (JimushoID = @JimushoID) "


        parameters.Add("@JimushoID", JimushoID) '

        If con Is Nothing Then
            ' Returns whatever Integer ExecDelete reports.
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Overloads DeleteInfo by its extra integers. Passing office "A", SerialNumber 2 and
    ''' ShosaiSerialNumber 5 removes only rows matching all three, and leaves other details of
    ''' serial 2 in place.
    ''' </summary>
    Function DeleteInfo(ByVal JimushoID As String, _
                                ByVal SerialNumber As Integer, _
                                ByVal ShosaiSerialNumber As Integer, _
                                Optional ByVal con As SqlConnection = Nothing, _
                                Optional ByVal trans As SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                    ) As Integer

        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        strSQL += "DELETE FROM M_ZaiKaikeiDataExportShijiShosai "
        strSQL += "WHERE (JimushoID = @JimushoID) "
        strSQL += "AND "
        strSQL += "(SerialNumber = @SerialNumber) "
        strSQL += "AND "
        ' The last fragment has no trailing space since nothing is appended after it.
        strSQL += "(ShosaiSerialNumber = @ShosaiSerialNumber)"

        ' The three values go in under the same names the WHERE clause uses.
        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@SerialNumber", SerialNumber) '
        parameters.Add("@ShosaiSerialNumber", ShosaiSerialNumber) '

        If con Is Nothing Then
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            ' Takes the caller's connection and transaction, so this delete can be grouped with
            ' other writes the caller makes on them.
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If

    End Function

End Class
