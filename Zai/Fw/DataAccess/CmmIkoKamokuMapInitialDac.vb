' Reads and deletes rows of M_CmmIkoKamokuMapInitial, either for a whole JimushoID or for one row
' picked by JimushoID, KamokuTaikeiID, PapwinKamokuKijunCode and PapwinKamokuNaibuCode, and
' forwards DataSet inserts and updates to ZaiDacBase. Every select and delete builds SQL with
' named placeholders, fills a ParameterCollection to match, and calls ExecSelect or ExecDelete.
' The base overload taking con and trans is used only when con is supplied; otherwise the one
' without them is called. Selects receive their typed DataSet from GetCmmIkoKamokuMapInitialSet,
' and DataVersion is forwarded unchanged.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient


''' -----------------------------------------------------------------------------
''' Project	 : Zai.Fw.DataAccess
''' Class	 : CmmIkoKamokuMapInitialDac
''' -----------------------------------------------------------------------------
Public Class CmmIkoKamokuMapInitialDac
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
            ' This must equal the class name of the DataSet created in
            ' GetCmmIkoKamokuMapInitialSet.
            Return "CmmIkoKamokuMapInitialData"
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
        ' Only JimushoID filters here, so all rows of the JimushoID return, across every
        ' KamokuTaikeiID and code pair.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        ' Each fragment ends in a space so that the joined text stays valid, e.g. "where JimushoID
        ' = @JimushoID ORDER BY JimushoID".
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoKamokuMapInitial "
        strSql = strSql + "where JimushoID = @JimushoID "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID"


        args.Add("@JimushoID", JimushoID)


        ' When con is Nothing, the base overload without a connection runs. Otherwise con and
        ' trans go to ExecSelect as given, and trans may be Nothing.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoKamokuMapInitialSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoKamokuMapInitialSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Both overloads start with a String and an Integer, so the argument count decides. Two
    ''' arguments bind to the interface overload above; four key arguments bind here.
    ''' </summary>
    Public Overloads Function SelectInfo(
        ByVal JimushoID As String _
        , ByVal KamokuTaikeiID As Integer _
        , ByVal PapwinKamokuKijunCode As Integer _
        , ByVal PapwinKamokuNaibuCode As Integer _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As System.Data.DataSet
        ' All four keys must match. For JimushoID "A01", KamokuTaikeiID 1, PapwinKamokuKijunCode
        ' 10 and PapwinKamokuNaibuCode 2, rows differing in any one of these are left out.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmIkoKamokuMapInitial "
        ' The clauses are joined by AND with trailing spaces, so "@KamokuTaikeiID AND
        ' PapwinKamokuKijunCode" stays separated.
        strSql = strSql + "where JimushoID = @JimushoID "
        strSql = strSql + "AND "
        strSql = strSql + "KamokuTaikeiID = @KamokuTaikeiID "
        strSql = strSql + "AND "
        strSql = strSql + "PapwinKamokuKijunCode = @PapwinKamokuKijunCode "
        strSql = strSql + "AND "
        strSql = strSql + "PapwinKamokuNaibuCode = @PapwinKamokuNaibuCode "


        ' The ORDER BY lists the same four columns as the WHERE clause, in the same order.
        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID, "
        strSql = strSql + "KamokuTaikeiID, "
        strSql = strSql + "PapwinKamokuKijunCode, "
        strSql = strSql + "PapwinKamokuNaibuCode"

        ' Four Integer or String values, one for each placeholder; each name must match its
        ' placeholder exactly.
        args.Add("@JimushoID", JimushoID)
        args.Add("@KamokuTaikeiID", KamokuTaikeiID)
        args.Add("@PapwinKamokuKijunCode", PapwinKamokuKijunCode)
        args.Add("@PapwinKamokuNaibuCode", PapwinKamokuNaibuCode)

        ' The connection rule matches the single-key overload.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmIkoKamokuMapInitialSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmIkoKamokuMapInitialSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Both SelectInfo overloads use this factory, so each select gets its own new
    ''' CmmIkoKamokuMapInitialData. With CaseSensitive = True, the DataSet's own string comparisons
    ''' distinguish "a01" from "A01".
    ''' </summary>
    Private Function GetCmmIkoKamokuMapInitialSet() As System.Data.DataSet
        Dim ds As New CmmIkoKamokuMapInitialData()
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
        ' Every argument, including an empty UserID default, is forwarded unchanged to
        ' ZaiDacBase.InsertInfo, and its result is returned.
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
        ' Like InsertInfo, this forwards everything to ZaiDacBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データベースから情報削除
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overloads Function DeleteInfo(
        ByVal JimushoID As String _
        , ByVal NaibuID As Integer _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer Implements ZaiDacInterface.DeleteInfo
        ' This removes all rows for the JimushoID at once; use the four-key overload below to
        ' remove a single mapping.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmIkoKamokuMapInitial "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "


        args.Add("@JimushoID", JimushoID)

        ' The caller's connection and transaction reach ExecDelete only when con is supplied.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データベースから情報削除
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overloads Function DeleteInfo(
        ByVal JimushoID As String _
        , ByVal KamokuTaikeiID As Integer _
        , ByVal PapwinKamokuKijunCode As Integer _
        , ByVal PapwinKamokuNaibuCode As Integer _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
    ) As Integer
        ' Only rows matching all four keys are deleted. With KamokuTaikeiID 1, rows of the same
        ' JimushoID under KamokuTaikeiID 2 survive even if both codes match.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        ' Each condition sits in parentheses and every fragment but the last ends in a space, so
        ' the pieces join cleanly.
        strSql = strSql + "DELETE FROM M_CmmIkoKamokuMapInitial "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "
        strSql = strSql + "AND "
        strSql = strSql + "(KamokuTaikeiID = @KamokuTaikeiID) "
        strSql = strSql + "AND "
        strSql = strSql + "(PapwinKamokuKijunCode = @PapwinKamokuKijunCode) "
        strSql = strSql + "AND "
        strSql = strSql + "(PapwinKamokuNaibuCode = @PapwinKamokuNaibuCode)"


        ' Values bind by the same names as the placeholders in the WHERE clause.
        args.Add("@JimushoID", JimushoID)
        args.Add("@KamokuTaikeiID", KamokuTaikeiID)
        args.Add("@PapwinKamokuKijunCode", PapwinKamokuKijunCode)
        args.Add("@PapwinKamokuNaibuCode", PapwinKamokuNaibuCode)

        ' The same connection rule applies.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


#End Region

End Class
