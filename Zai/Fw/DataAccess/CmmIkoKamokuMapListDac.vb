' Reads and deletes rows of M_CmmIkoKamokuMapList, either for a whole JimushoID or for one
' JimushoID and MapSetteiName pair, and forwards DataSet inserts and updates unchanged to
' ZaiDacBase. Each select or delete writes SQL with named placeholders, adds the matching values
' to a ParameterCollection, and calls the base ExecSelect or ExecDelete. Which base overload runs
' depends only on whether con is Nothing. Selects use GetCmmIkoKamokuMapListSet to supply their
' typed DataSet, and DataVersion passes through untouched.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient


''' -----------------------------------------------------------------------------
''' Project	 : Zai.Fw.DataAccess
''' Class	 : CmmIkoKamokuMapListDac
''' -----------------------------------------------------------------------------
Public Class CmmIkoKamokuMapListDac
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
            ' This has to match the class name of the DataSet created in
            ' GetCmmIkoKamokuMapListSet.
            Return "CmmIkoKamokuMapListData"
        End Get
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	データベースからの情報取得
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
        ) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
        ' With JimushoID as the only filter, every row of that JimushoID returns, across all
        ' MapSetteiName values.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        ' Trailing spaces on each fragment keep keywords apart once the pieces are joined.
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoKamokuMapList "
        strSql = strSql + "where JimushoID = @JimushoID "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID"


        args.Add("@JimushoID", JimushoID)


        ' Without a connection the simpler ExecSelect overload is used; with one, con and trans
        ' (possibly Nothing) are passed as given.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoKamokuMapListSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoKamokuMapListSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' This overload is chosen over the interface one whenever the second argument is a String
    ''' instead of an Integer.
    ''' </summary>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String _
            , ByVal MapSetteiName As String _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
        ) As System.Data.DataSet
        ' Both keys must match: "A01" with MapSetteiName "S1" returns only that setting's rows.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoKamokuMapList "
        strSql = strSql + "where JimushoID = @JimushoID "
        strSql = strSql + "AND "
        strSql = strSql + "MapSetteiName = @MapSetteiName "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID, "
        strSql = strSql + "MapSetteiName"


        ' Each name must match its placeholder in the SQL exactly.
        args.Add("@JimushoID", JimushoID)
        args.Add("@MapSetteiName", MapSetteiName)


        ' The connection rule is the same as in the overload above.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoKamokuMapListSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoKamokuMapListSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Each call returns a new CmmIkoKamokuMapListData. Setting CaseSensitive to True makes
    ''' in-memory comparisons on it, such as Select and constraints, treat "S1" and "s1" as
    ''' different names.
    ''' </summary>
    Private Function GetCmmIkoKamokuMapListSet() As System.Data.DataSet
        Dim ds As New CmmIkoKamokuMapListData()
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
        ' This is a direct pass-through to ZaiDacBase.InsertInfo; the Implements clause connects
        ' it to ZaiDacInterface.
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
        ' This is a direct pass-through to ZaiDacBase.UpdateInfo.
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
        ' Every row of the JimushoID is deleted, across all MapSetteiName values.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoKamokuMapList "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "


        args.Add("@JimushoID", JimushoID)

        ' A caller-supplied connection and transaction reach ExecDelete only when con is set.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' A String second argument selects this single-setting delete over the JimushoID-only one.
    ''' </summary>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String _
        , ByVal MapSetteiName As String _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer
        ' Only rows for this JimushoID and MapSetteiName pair go; other settings of the same
        ' JimushoID stay.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoKamokuMapList "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "
        strSql = strSql + "AND "
        strSql = strSql + "(MapSetteiName = @MapSetteiName)"


        ' Two placeholders, two named values.
        args.Add("@JimushoID", JimushoID)
        args.Add("@MapSetteiName", MapSetteiName)


        ' The same connection rule holds here.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


#End Region

End Class
