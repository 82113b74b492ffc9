' Reads and deletes rows of the M_ZaiKaikeiDataExportShiji table, either for a whole office
' (JimushoID) or for an office plus one SerialNumber. Inserts and updates of a filled DataSet pass
' straight through to ZaiDacBase. Each query method builds its SQL text from string fragments and
' binds the key values as named parameters. It then picks one of two ExecSelect or ExecDelete
' overloads: the one without a connection, or the one taking the caller's SqlConnection and
' SqlTransaction. Reads give ExecSelect the GetZaiKaikeiDataExportShijiSet factory, which builds a
' new case-sensitive typed dataset on each call.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 会計データ出力指示テーブル　データアクセスオブジェクト
''' </summary>
''' <remarks></remarks>
Public Class ZaiKaikeiDataExportShijiDac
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
            ' Equals the class name of the typed dataset that GetZaiKaikeiDataExportShijiSet
            ' creates.
            Return "ZaiKaikeiDataExportShijiData"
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
        ' Holds the named values bound to the @ placeholders below, and each name added must match
        ' its placeholder exactly.
        Dim parameters As New DacBase.ParameterCollection


        '------------------------'
        'SQL文を作成
        '------------------------'

        Dim strSQL As String = ""
        ' Each fragment ends in a space so the joined text stays valid SQL; without the space
        ' after the table name the text would read "M_ZaiKaikeiDataExportShijiwhere".
        strSQL += "SELECT * "
        strSQL += "FROM M_ZaiKaikeiDataExportShiji "
        ' The only condition is JimushoID, so every row of the given office is returned whatever
        ' its SerialNumber.
        strSQL += "where JimushoID = @JimushoID "
        strSQL += "ORDER BY "
        strSQL += "JimushoID"

        ' The office ID goes in as a parameter value and is not pasted into the SQL text.
        parameters.Add("@JimushoID", JimushoID) '

        ' A missing connection selects the overload without one; when con is given, trans is
        ' passed along as it stands, even if it is Nothing.
        If con Is Nothing Then
            ' The factory is passed as a delegate, so the dataset is only created when ExecSelect
            ' calls it.
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Narrows the read to one SerialNumber within the office: for an office holding serials 1, 2
    ''' and 3, passing 2 returns only the rows whose SerialNumber is 2.
    ''' </summary>
    Public Function SelectInfo2(ByVal JimushoID As String, _
                                ByVal SerialNumber As Integer, _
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
        strSQL += "FROM M_ZaiKaikeiDataExportShiji "
        strSQL += "where JimushoID = @JimushoID "
        strSQL += "AND "
        ' Both conditions must hold, and the ORDER BY below sorts on the same two keys.
        strSQL += "SerialNumber = @SerialNumber "
        strSQL += "ORDER BY "
        strSQL += "JimushoID, "
        strSQL += "SerialNumber"

        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@SerialNumber", SerialNumber) '

        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiKaikeiDataExportShijiのDataSet取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKaikeiDataExportShijiSet() As DataSet
        ' A new typed dataset is made on every call, so separate reads never share one instance.
        Dim ds As New ZaiKaikeiDataExportShijiData

        ' CaseSensitive makes the DataSet's own string comparisons tell "a" from "A". This covers
        ' DataTable.Select, filter expressions and unique constraints, so loaded values that
        ' differ only in case stay distinct.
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
        ' All five arguments go to the base InsertInfo unchanged, and its Integer result comes
        ' back as is.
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
        ' Works the same way for updates, forwarding everything to the base UpdateInfo.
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

        ' There is no SerialNumber filter, so one statement removes every row of the office; an
        ' office with serials 1, 2 and 3 loses all three.
        strSQL += "DELETE FROM M_ZaiKaikeiDataExportShiji "
        strSQL += "WHERE (JimushoID = @JimushoID) "


        parameters.Add("@JimushoID", JimushoID) '

        If con Is Nothing Then
            ' Returns whatever Integer ExecDelete reports for the statement.
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Removes only the rows with the given SerialNumber; with serials 1, 2 and 3 present, passing
    ''' 2 leaves 1 and 3 in place.
    ''' </summary>
    Public Function DeleteInfo2(ByVal JimushoID As String, _
                                ByVal SerialNumber As Integer, _
                                Optional ByVal con As SqlConnection = Nothing, _
                                Optional ByVal trans As SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0 _
                                ) As Integer

        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        strSQL += "DELETE FROM M_ZaiKaikeiDataExportShiji "
        strSQL += "WHERE (JimushoID = @JimushoID) "
        strSQL += "AND "
        ' The last fragment needs no trailing space because nothing follows it.
        strSQL += "(SerialNumber = @SerialNumber)"


        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@SerialNumber", SerialNumber) '

        If con Is Nothing Then
            ' Both delete methods share this branch, so a caller inside a transaction must pass
            ' con and trans to keep the delete on that connection.
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If

    End Function

End Class
