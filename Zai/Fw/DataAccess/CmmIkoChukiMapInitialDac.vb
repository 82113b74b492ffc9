' Reads and deletes rows of M_CmmIkoChukiMapInitial, either for a whole JimushoID or for one
' JimushoID and GroupID pair, and passes DataSet inserts and updates unchanged to ZaiDacBase. Each
' select or delete builds parameterized SQL text, fills a ParameterCollection with one named value
' per placeholder, and hands both to the base ExecSelect or ExecDelete. Whether the caller's
' SqlConnection and SqlTransaction go along depends only on whether con was supplied. Both selects
' take their result DataSet from GetCmmIkoChukiMapInitialSet, and DataVersion reaches every base
' call untouched.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient


''' -----------------------------------------------------------------------------
''' Project	 : Zai.Fw.DataAccess
''' Class	 : CmmIkoChukiMapInitialDac
''' -----------------------------------------------------------------------------
Public Class CmmIkoChukiMapInitialDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " public function "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データセットIDプロパティ
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' This name matches the typed DataSet class that GetCmmIkoChukiMapInitialSet creates,
            ' so renaming either one without the other leaves the two out of step.
            Return "CmmIkoChukiMapInitialData"
        End Get
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	データベースからの情報取得
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overloads Function SelectInfo(
        ByVal JimushoID As String _
        , ByVal NaibuID As Integer _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
        ' Rows are matched on JimushoID alone, so every row stored for that JimushoID comes back,
        ' whatever its GroupID.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        ' The value never enters the SQL text; only the @JimushoID placeholder does, and the value
        ' travels in args. Each fragment ends in a space so that the pieces join as "where
        ' JimushoID = @JimushoID ORDER BY JimushoID".
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoChukiMapInitial "
        strSql = strSql + "where JimushoID = @JimushoID "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID"


        ' The name given here must match the placeholder in the SQL text character for character.
        args.Add("@JimushoID", JimushoID)


        ' With no connection, the overload without con and trans is called. With one, the caller's
        ' connection and transaction (trans may still be Nothing) are passed on, so the caller
        ' chooses what the read runs on.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoChukiMapInitialSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoChukiMapInitialSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データベースからの情報取得
    ''' </summary>
    Public Overloads Function SelectInfo(
        ByVal JimushoID As String _
        , ByVal GroupID As String _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As System.Data.DataSet
        ' A call whose second argument is a String binds to this overload and not to the interface
        ' one, whose second parameter is an Integer. Only rows matching both keys are returned,
        ' e.g. JimushoID "A01" with GroupID "G1".
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoChukiMapInitial "
        strSql = strSql + "where JimushoID = @JimushoID "
        ' The trailing spaces matter: without them the pieces would run together, e.g.
        ' "@JimushoIDAND".
        strSql = strSql + "AND "
        strSql = strSql + "GroupID = @GroupID "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID, "
        strSql = strSql + "GroupID"


        ' Two placeholders appear in the SQL, so exactly two named values are added.
        args.Add("@JimushoID", JimushoID)
        args.Add("@GroupID", GroupID)


        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoChukiMapInitialSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoChukiMapInitialSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Both SelectInfo overloads pass this through AddressOf, so each call gets a new instance.
    ''' CaseSensitive = True makes the DataSet's own string comparisons (Select, filters,
    ''' constraints) treat "abc" and "ABC" as different values.
    ''' </summary>
    Private Function GetCmmIkoChukiMapInitialSet() As System.Data.DataSet
        Dim ds As New CmmIkoChukiMapInitialData()
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データベースへの情報登録
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overrides Function InsertInfo( _
        ByVal ds As System.Data.DataSet _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.InsertInfo
        ' All five arguments go unchanged to ZaiDacBase.InsertInfo and its Integer result is
        ' returned; the Implements clause binds the interface member to that base behaviour.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	データベースへの情報更新
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overrides Function UpdateInfo( _
        ByVal ds As System.Data.DataSet _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Same pass-through as InsertInfo, to ZaiDacBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データベースから情報削除
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String _
        , ByVal NaibuID As Integer _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer Implements ZaiDacInterface.DeleteInfo
        ' This removes every row for the JimushoID, across all GroupIDs; the overload below
        ' narrows the delete to one GroupID.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoChukiMapInitial "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "


        args.Add("@JimushoID", JimushoID)

        ' The connection choice follows the same rule as in SelectInfo, here with ExecDelete.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' データベースから情報削除
    ''' </summary>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String _
        , ByVal GroupID As String _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer
        ' Only rows matching both keys are deleted: with "A01" and "G1", rows of "A01" under "G2"
        ' stay.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoChukiMapInitial "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "
        strSql = strSql + "AND "
        strSql = strSql + "(GroupID = @GroupID) "

        args.Add("@JimushoID", JimushoID)
        args.Add("@GroupID", GroupID)

        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


#End Region

End Class
