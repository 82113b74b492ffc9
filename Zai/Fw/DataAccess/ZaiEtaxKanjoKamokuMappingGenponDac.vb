' Reads, inserts, updates and deletes rows of M_ZaiEtaxKanjoKamokuMappingGenpon through the
' ZaiDacBase helpers, returning rows in a typed ZaiEtaxKanjoKamokuMappingGenponData dataset. Both
' select methods build parameterised SQL and hand ExecSelect a factory that creates the empty,
' case-sensitive dataset to be filled. Each operation picks its helper overload by whether a
' connection was passed: with one, the caller's connection and transaction are forwarded so the
' statement runs inside them; without one, the connectionless overload is used. Inserts go through
' bulk copy, and updates are handed to the base class.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiEtaxKanjoKamokuMappingGenponDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed dataset class that this class fills.
            Return "ZaiEtaxKanjoKamokuMappingGenponData"
        End Get
    End Property


    ''' <summary>
    ''' オブジェクトに紐付く情報を取得する
    ''' </summary>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer _
                           , Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing _
                           , Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing _
                           , Optional ByVal dataVersion As Integer = 0 _
                           ) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        Dim sql As System.Text.StringBuilder
        Dim prms As DacBase.ParameterCollection
        '   SQL文の作成
        sql = New StringBuilder
        ' Each fragment ends in a space so the appended clauses stay apart. The filter is on
        ' JimushoID alone, so every row of the office comes back in one dataset.
        sql.Append("select * from M_ZaiEtaxKanjoKamokuMappingGenpon ")
        sql.Append("where JimushoID=@JimushoID ")
        '   パラメータの作成
        prms = New DacBase.ParameterCollection()
        prms.Add("@JimushoID", jimushoID)
        '   SQLを発行してデータセットの作成
        If con Is Nothing Then
            ' The factory delegate is called by the helper to obtain the dataset it fills and
            ' returns.
            Return ExecSelect(sql.ToString(), prms, AddressOf GetETaxKanjoKamokuMappingGenponData, dataVersion)
        Else
            ' The caller's connection and transaction go to the helper unchanged, so the read sees
            ' that transaction's uncommitted work.
            Return ExecSelect(con, trans, sql.ToString(), prms, AddressOf GetETaxKanjoKamokuMappingGenponData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 科目体系によるオブジェクトに紐付く情報を取得する
    ''' </summary>
    Public Function SelectByKamokuTaikeiID(ByVal jimushoID As String,
                                   ByVal kamokuTaikeiID As Integer,
                                   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal dataVersion As Integer = 0
                                   ) As System.Data.DataSet
        Dim sql As System.Text.StringBuilder
        Dim prms As DacBase.ParameterCollection
        '   SQL文の作成
        sql = New StringBuilder
        sql.Append("select * from M_ZaiEtaxKanjoKamokuMappingGenpon ")
        ' Rows tagged -1 in KamokuTaikeiID come back together with those of the requested taikei.
        ' For example, kamokuTaikeiID 3 returns the office's rows with 3 and with -1, while
        ' passing -1 returns only the -1 rows.
        sql.Append("where JimushoID=@JimushoID AND KamokuTaikeiID IN(-1,@KamokuTaikeiID)")
        '   パラメータの作成
        prms = New DacBase.ParameterCollection()
        prms.Add("@JimushoID", jimushoID)
        prms.Add("@KamokuTaikeiID", kamokuTaikeiID)
        '   SQLを発行してデータセットの作成
        If con Is Nothing Then
            Return ExecSelect(sql.ToString(), prms, AddressOf GetETaxKanjoKamokuMappingGenponData, dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString(), prms, AddressOf GetETaxKanjoKamokuMappingGenponData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    Private Function GetETaxKanjoKamokuMappingGenponData() As System.Data.DataSet
        Dim data As New ZaiEtaxKanjoKamokuMappingGenponData()
        ' CaseSensitive makes string comparisons inside the dataset, such as DataTable.Select
        ' filters and unique constraints, distinguish upper and lower case. A new instance is
        ' built on every call, so each query fills its own dataset.
        data.CaseSensitive = True
        Return data
    End Function

    ''' <summary>
    ''' オブジェクト情報を元に新規登録処理を行う
    ''' </summary>
    Public Shadows Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0, _
        Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Shadows hides the base InsertInfo instead of overriding it. A call through a
        ' ZaiDacBase-typed reference reaches the base version, while calls through ZaiDacInterface
        ' land here and use bulk copy.
        Return InsertInfoBulkCopy(ds, con, trans, dataVersion, userID)
    End Function

    ''' <summary>
    ''' オブジェクト情報を元に更新処理を行う
    ''' </summary>
    Public Shadows Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0, _
        Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' All arguments pass unchanged to the base implementation. Declaring the member here binds
        ' ZaiDacInterface.UpdateInfo, and Shadows again means base-typed references skip it.
        Return MyBase.UpdateInfo(ds, con, trans, dataVersion, userID)
    End Function

    ''' <summary>
    ''' オブジェクトの削除
    ''' </summary>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer _
                           , Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing _
                           , Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing _
                           , Optional ByVal dataVersion As Integer = 0 _
                           ) As Integer Implements ZaiDacInterface.DeleteInfo
        ' One collection is used twice. GetDeleteSQL receives it together with a fresh empty typed
        ' dataset and produces the statement text, and the same collection is then bound when the
        ' statement runs. Parameter names added here must therefore match what the generated text
        ' references.
        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", jimushoID)
        prms.Add("@NaibuID", naibuID)
        If con Is Nothing Then
            Return ExecDelete(GetDeleteSQL(New ZaiEtaxKanjoKamokuMappingGenponData(), prms), prms, dataVersion)
        Else
            Return ExecDelete(con, trans, GetDeleteSQL(New ZaiEtaxKanjoKamokuMappingGenponData(), prms), prms, dataVersion)
        End If
    End Function

End Class
