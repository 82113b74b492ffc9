' Reads and deletes rows of the M_CmmKomonsakiShoriKbn table for a JimushoID and NaibuID pair,
' either across all SubSystemID values or for one SubSystemID. Each method builds parameterised
' SQL and hands it to ExecSelect or ExecDelete of ZaiDacBase, using the connection and transaction
' overloads only when a connection is supplied. Selects pass GetCmmKomonsakiShoriKbnSet by
' delegate, tied to the typed CmmKomonsakiShoriKbnData set. Insert and update forward unchanged to
' the base class, and only the two-key select and delete are mapped to ZaiDacInterface.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

#Region "M_CmmKomonsakiShoriKbn用データアクセス"

Public Class CmmKomonsakiShoriKbnDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "コーディング"

    ''' <summary>
    ''' Must stay equal to the class name instantiated in GetCmmKomonsakiShoriKbnSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
            Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "CmmKomonsakiShoriKbnData"
        End Get
    End Property

    ''' <summary>
    ''' CmmKomonsakiShoriKbn主キーの値を条件にデータを取得する
    ''' </summary>
    Public Function SelectInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' SubSystemID is not in the condition, so this returns every subsystem row of the pair.
        ' The ORDER BY columns are both fixed by the WHERE clause and do not order those rows
        ' among themselves.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiShoriKbn "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        ' Names here must match the placeholders in the SQL text. The values are bound, not
        ' concatenated into the statement.
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)


        ' With no connection, the base overload without connection arguments runs. Otherwise con
        ' and trans go through as given, even if trans is Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiShoriKbnSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiShoriKbnSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' CmmKomonsakiShoriKbn主キーの値を条件にデータを取得する
    ''' </summary>
    Public Function SelectInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal SubSystemID As String, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As DataSet
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Adds SubSystemID to the key. Because SubSystemID is a string, whether the match ignores
        ' case depends on the column's database collation, not on this code. This overload is
        ' reachable only through the concrete class, not ZaiDacInterface.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiShoriKbn "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "SubSystemID = @SubSystemID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "SubSystemID"


        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@SubSystemID", SubSystemID)


        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiShoriKbnSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiShoriKbnSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットを生成する
    ''' </summary>
    Private Function GetCmmKomonsakiShoriKbnSet() As DataSet
        ' A new instance per call keeps results from different selects apart. CaseSensitive = True
        ' makes string comparisons made inside the data set, such as Select filters, distinguish
        ' case, independently of the database collation.
        Dim ds As New CmmKomonsakiShoriKbnData
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' CmmKomonsakiShoriKbnテーブルへデータの挿入（新規登録）を行う
    ''' </summary>
    Public Overrides Function InsertInfo( _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0, _
                        Optional ByVal UserID As String = "" _
                        ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Forwards all arguments unchanged so the interface member maps to the base
        ' implementation.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' CmmKomonsakiShoriKbnテーブルへデータの更新を行う
    ''' </summary>        
    Public Overrides Function UpdateInfo( _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0, _
                        Optional ByVal UserID As String = "" _
                        ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Same pass-through for ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' CmmKomonsakiShoriKbnテーブルへデータの削除を行う
    ''' </summary>
    Public Function DeleteInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Without SubSystemID, this deletes every subsystem row of the pair in one statement. Use
        ' the three-key overload to remove just one.
        sql &= "DELETE FROM M_CmmKomonsakiShoriKbn "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

        ' Returns whatever ExecDelete reports, following the same connection rule as the selects.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' CmmKomonsakiShoriKbnテーブルへデータの削除を行う
    ''' </summary>
    Public Function DeleteInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal SubSystemID As String, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As Integer
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Narrows the delete to one SubSystemID. String matching follows the column collation, as
        ' in the matching select.
        sql &= "DELETE FROM M_CmmKomonsakiShoriKbn "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        sql &= "(SubSystemID = @SubSystemID)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@SubSystemID", SubSystemID)

        ' Same connection rule as the two-key delete.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If
    End Function

#End Region

End Class
#End Region
