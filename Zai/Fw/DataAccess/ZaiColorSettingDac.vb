' Reads and deletes rows of M_ZaiColorSetting, either for a whole JimushoID or for one JimushoID,
' ColorKbn and KeyWord combination, and passes dataset inserts and updates straight to ZaiDacBase.
' The interface-bound SelectInfo and DeleteInfo accept a NaibuID but never use it, so they act on
' every row of the JimushoID. The three-key overloads narrow the work to one color and keyword
' entry. Each method uses the caller's connection and transaction when one is given, and reads are
' loaded into a case-sensitive ZaiColorSettingData dataset.
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ZaiColorSettingDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットのタイプ名
    ''' </summary>
    ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetID
        Get
            Return "ZaiColorSettingData"
        End Get
    End Property

    ''' <summary>
    ''' データセットの作成
    ''' </summary>
    Function SelectInfo(JimushoID As String, _
                        NaibuID As Integer, _
                        Optional con As SqlClient.SqlConnection = Nothing, _
                        Optional trans As SqlClient.SqlTransaction = Nothing, _
                        Optional DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' NaibuID is not added as a parameter, so all rows for the JimushoID come back whatever
        ' NaibuID is passed.
        Dim Params As New DacBase.ParameterCollection

        Dim sql As String = ""

        sql += "SELECT * "
        sql += "FROM M_ZaiColorSetting "
        sql += "where JimushoID = @JimushoID "

        Params.Add("@JimushoID", JimushoID)


        If con Is Nothing Then
            ' GetZaiColorSettingSet supplies the typed dataset that the rows are loaded into.
            Return ExecSelect(sql, Params, AddressOf GetZaiColorSettingSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf GetZaiColorSettingSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Stands outside ZaiDacInterface and finds the entries that match all three keys exactly.
    ''' KeyWord is compared with SQL equality, so a Nothing keyword matches no row.
    ''' </summary>
    Function SelectInfo(JimushoID As String, _
                        ColorKbn As Integer, _
                        KeyWord As String, _
                        Optional con As SqlClient.SqlConnection = Nothing, _
                        Optional trans As SqlClient.SqlTransaction = Nothing, _
                        Optional DataVersion As Integer = 0) As DataSet
        Dim Params As New DacBase.ParameterCollection

        Dim sql As String = ""

        sql += "SELECT * "
        sql += "FROM M_ZaiColorSetting "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "ColorKbn = @ColorKbn "
        sql += "AND "
        sql += "KeyWord = @KeyWord "
        ' All three sort columns are fixed by the WHERE clause, so the order of rows sharing those
        ' keys is left to the database.
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "ColorKbn, "
        sql += "KeyWord"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@ColorKbn", ColorKbn)
        Params.Add("@KeyWord", KeyWord)

        If con Is Nothing Then
            Return ExecSelect(sql, Params, AddressOf GetZaiColorSettingSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf GetZaiColorSettingSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 色設定用データセット取得
    ''' </summary>
    Private Function GetZaiColorSettingSet() As DataSet
        Dim ds As New Data.ZaiColorSettingData

        ' Makes string comparisons inside the returned dataset, such as filtering on KeyWord,
        ' case-sensitive.
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' データセットの登録
    ''' </summary>
    Overrides Function InsertInfo(ds As DataSet, _
                                 Optional con As SqlClient.SqlConnection = Nothing, _
                                 Optional trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional DataVersion As Integer = 0, _
                                 Optional UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Binds the base insert to ZaiDacInterface.InsertInfo with no added behaviour.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' データセットの更新
    ''' </summary>
    Overrides Function UpdateInfo(ds As DataSet, _
                                 Optional con As SqlClient.SqlConnection = Nothing, _
                                 Optional trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional DataVersion As Integer = 0, _
                                 Optional UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Binds the base update to ZaiDacInterface.UpdateInfo with no added behaviour.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' データの削除
    ''' </summary>
    Function DeleteInfo(JimushoID As String, _
                        NaibuID As Integer, _
                        Optional con As SqlClient.SqlConnection = Nothing, _
                        Optional trans As SqlClient.SqlTransaction = Nothing, _
                        Optional DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim Params As New DacBase.ParameterCollection

        Dim sql As String = ""

        ' Deletes every color setting of the JimushoID. NaibuID is ignored here, as in the
        ' matching SelectInfo.
        sql += "DELETE FROM M_ZaiColorSetting "
        sql += "WHERE (JimushoID = @JimushoID) "

        Params.Add("@JimushoID", JimushoID)


        If con Is Nothing Then
            Return ExecDelete(sql, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' データの削除(キーワードもとに)
    ''' </summary>
    Function DeleteInfo(JimushoID As String, _
                        ColorKbn As Integer, _
                        KeyWord As String, _
                        Optional con As SqlClient.SqlConnection = Nothing, _
                        Optional trans As SqlClient.SqlTransaction = Nothing, _
                        Optional DataVersion As Integer = 0) As Integer

        Dim Params As New DacBase.ParameterCollection

        Dim sql As String = ""

        ' Removes only the entries whose JimushoID, ColorKbn and KeyWord all match, leaving the
        ' JimushoID's other settings in place.
        sql += "DELETE FROM M_ZaiColorSetting "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(ColorKbn = @ColorKbn)"
        sql += "AND "
        sql += "(KeyWord = @KeyWord)"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@ColorKbn", ColorKbn)
        Params.Add("@KeyWord", KeyWord)

        ' Uses the connectionless helper when con is Nothing; otherwise the delete runs on the
        ' caller's connection and transaction.
        If con Is Nothing Then
            Return ExecDelete(sql, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, DataVersion)
        End If

    End Function
End Class
