' Reads and deletes rows of M_CmmIkoKamokuMap, either for a whole JimushoID or for one JimushoID,
' MapSetteiName and KamokuCode combination, and forwards DataSet inserts and updates unchanged to
' ZaiDacBase. Every query method writes SQL that uses named placeholders, adds one value per
' placeholder to a ParameterCollection, and runs it through ExecSelect or ExecDelete of the base
' class. A caller-supplied connection and transaction are passed on only when con is not Nothing.
' Selects get their DataSet from GetCmmIkoKamokuMapSet.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient


''' -----------------------------------------------------------------------------
''' Project	 : Zai.Fw.DataAccess
''' Class	 : CmmIkoKamokuMapDac
''' -----------------------------------------------------------------------------
Public Class CmmIkoKamokuMapDac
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
            ' This must stay equal to the class name of the typed DataSet built in
            ' GetCmmIkoKamokuMapSet.
            Return "CmmIkoKamokuMapData"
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
        ' The filter uses JimushoID only, so the result holds all rows of that JimushoID, across
        ' every MapSetteiName and KamokuCode.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        ' The fragments join into one statement; each keeps its trailing space so that, e.g.,
        ' "@JimushoID ORDER BY" does not become "@JimushoIDORDER BY".
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoKamokuMap "
        strSql = strSql + "where JimushoID = @JimushoID "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID"


        args.Add("@JimushoID", JimushoID)


        ' A missing connection selects the base overload without con and trans; otherwise both are
        ' passed as given, trans possibly Nothing.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoKamokuMapSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoKamokuMapSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Overload resolution keys on the second argument: a String here picks this three-key lookup,
    ''' while an Integer picks the JimushoID-only version above.
    ''' </summary>
    Public Overloads Function SelectInfo( _
            ByVal JimushoID As String _
            , ByVal MapSetteiName As String _
            , ByVal KamokuCode As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
        ) As System.Data.DataSet
        ' All three keys must match, e.g. JimushoID "A01", MapSetteiName "S1" and KamokuCode 100
        ' return only rows with exactly those values.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoKamokuMap "
        strSql = strSql + "where JimushoID = @JimushoID "
        strSql = strSql + "AND "
        strSql = strSql + "MapSetteiName = @MapSetteiName "
        strSql = strSql + "AND "
        strSql = strSql + "KamokuCode = @KamokuCode "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID, "
        strSql = strSql + "MapSetteiName, "
        strSql = strSql + "KamokuCode"


        ' KamokuCode is added as an Integer, matching the Integer parameter; the names must match
        ' the placeholders spelled in the SQL.
        args.Add("@JimushoID", JimushoID)
        args.Add("@MapSetteiName", MapSetteiName)
        args.Add("@KamokuCode", KamokuCode)


        ' The connection rule is the same as in the overload above.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoKamokuMapSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoKamokuMapSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' A fresh CmmIkoKamokuMapData is made on each call, so separate selects never share a DataSet.
    ''' CaseSensitive = True means in-memory string comparisons on it, such as Select and
    ''' constraints, treat "S1" and "s1" as different.
    ''' </summary>
    Private Function GetCmmIkoKamokuMapSet() As System.Data.DataSet
        Dim ds As New CmmIkoKamokuMapData()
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
        ' The call passes straight to ZaiDacBase.InsertInfo with the same arguments; the
        ' Implements clause is what links it to ZaiDacInterface.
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
        ' Like InsertInfo, this delegates entirely to ZaiDacBase.UpdateInfo.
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
        ' This delete clears every row for the JimushoID, whatever its MapSetteiName or
        ' KamokuCode.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoKamokuMap "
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
    ''' The same second-argument rule as for SelectInfo separates this overload from the
    ''' JimushoID-only delete.
    ''' </summary>
    Public Overloads Function DeleteInfo( _
        ByVal JimushoID As String _
        , ByVal MapSetteiName As String _
        , ByVal KamokuCode As Integer _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoKamokuMap "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "
        strSql = strSql + "AND "
        ' This fragment has no trailing space, so the text reads ")AND (". The parentheses alone
        ' keep the tokens apart, so removing them would need a space added.
        strSql = strSql + "(MapSetteiName = @MapSetteiName)"
        strSql = strSql + "AND "
        strSql = strSql + "(KamokuCode = @KamokuCode)"


        ' Three values, one for each placeholder in the WHERE clause.
        args.Add("@JimushoID", JimushoID)
        args.Add("@MapSetteiName", MapSetteiName)
        args.Add("@KamokuCode", KamokuCode)


        ' The same connection rule holds here.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


#End Region

End Class
