' Reads and deletes M_CmmJimushoInfo rows for one JimushoID and forwards DataSet inserts and
' updates unchanged to ZaiDacBase. SelectInfo and DeleteInfo build SQL with a single @JimushoID
' placeholder, bind the value through a ParameterCollection, and call the base ExecSelect or
' ExecDelete, using the caller's connection and transaction only when con is supplied. The select
' gets its typed DataSet from GetCmmJimushoInfot.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient


''' -----------------------------------------------------------------------------
''' Project	 : Zai.Fw.DataAccess
''' Class	 : CmmJimushoInfoDac
''' -----------------------------------------------------------------------------
Public Class CmmJimushoInfoDac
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
            ' This matches the class name of the DataSet built in GetCmmJimushoInfot, so the two
            ' must change together.
            Return "CmmJimushoInfoData"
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
        ' The only filter is JimushoID, so the result holds every row stored for that JimushoID.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        ' The value is never written into the SQL text; it is bound to @JimushoID through args.
        ' The fragments keep their trailing spaces so that they join correctly.
        strSql = strSql + "SELECT * "
        strSql = strSql + "FROM M_CmmJimushoInfo "
        strSql = strSql + "where JimushoID = @JimushoID "


        strSql = strSql + "ORDER BY "
        strSql = strSql + "JimushoID"


        args.Add("@JimushoID", JimushoID)


        ' When con is Nothing, ExecSelect runs without a connection argument; otherwise con and
        ' trans go along as given, and trans may be Nothing.
        If (con Is Nothing) Then
            Return Me.ExecSelect(strSql, args, AddressOf GetCmmJimushoInfot, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSql, args, AddressOf GetCmmJimushoInfot, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' The factory is passed to ExecSelect by AddressOf and makes a new CmmJimushoInfoData each
    ''' time. CaseSensitive = True makes the DataSet's own string comparisons case-sensitive.
    ''' </summary>
    Private Function GetCmmJimushoInfot() As System.Data.DataSet
        Dim ds As New CmmJimushoInfoData()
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
        ' Every argument goes unchanged to ZaiDacBase.InsertInfo and its result is returned.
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
        ' This forwards to ZaiDacBase.UpdateInfo in the same way.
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
        ' This deletes every M_CmmJimushoInfo row for the JimushoID.
        Dim args As New ParameterCollection()
        Dim strSql As String = ""
        strSql = strSql + "DELETE FROM M_CmmJimushoInfo "
        strSql = strSql + "WHERE (JimushoID = @JimushoID) "

        args.Add("@JimushoID", JimushoID)

        ' As in SelectInfo, the caller's connection and transaction are used only when con is
        ' supplied.
        If (con Is Nothing) Then
            Return Me.ExecDelete(strSql, args, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSql, args, DataVersion)
        End If
    End Function


#End Region

End Class
