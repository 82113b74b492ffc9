' Reads and deletes rows of the M_CmmKomonsakiShohizeiTodokeInfo table for one JimushoID and
' NaibuID pair, either across all Renban values or for a single Renban. It also finds the latest
' submitted filing that applies by a given ToJigyoNendo. Each query is parameterised through a
' ParameterCollection and handed to ExecSelect or ExecDelete of ZaiDacBase, and the overload that
' takes a connection and transaction is chosen only when the caller passes a connection. Every
' select passes GetCmmKomonsakiShohizeiTodokeInfoSet by delegate, tied to the typed
' CmmKomonsakiShohizeiTodokeInfoData set whose class name TypeDataSetId returns. Insert and update
' forward straight to the base class.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text

#Region "M_CmmKomonsakiShohizeiTodokeInfo用データアクセス"

Public Class CmmKomonsakiShohizeiTodokeInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "コーディング"
    ''' <summary>
    ''' Returns the same name as the typed data set class that GetCmmKomonsakiShohizeiTodokeInfoSet
    ''' instantiates, so renaming one without the other leaves them out of step.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
            Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "CmmKomonsakiShohizeiTodokeInfoData"
        End Get
    End Property

    ''' <summary>
    ''' CmmKomonsakiShohizeiTodokeInfo主キーの値を条件にデータを取得する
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

        ' Renban is not in the condition, so this matches every Renban row of the pair. Both ORDER
        ' BY columns are fixed by the WHERE clause, so they do not decide the order among those
        ' rows.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiShohizeiTodokeInfo "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        ' Parameter names must match the placeholders in the SQL text exactly. Values are bound
        ' rather than concatenated, so quotes inside JimushoID need no escaping.
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)


        ' With no connection, the base overload without connection arguments is used. When a
        ' connection is given, trans is passed along as supplied, even if it is Nothing. This
        ' two-key version is the one mapped to ZaiDacInterface.SelectInfo.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiShohizeiTodokeInfoSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiShohizeiTodokeInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohizeiTodokeInfo主キーの値を条件にデータを取得する
    ''' </summary>
    Public Function SelectInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal Renban As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As DataSet
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Narrows the key to a single Renban. This overload is not part of ZaiDacInterface, so
        ' only callers holding the concrete class can reach it.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiShohizeiTodokeInfo "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "Renban = @Renban "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "Renban"


        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@Renban", Renban)


        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiShohizeiTodokeInfoSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiShohizeiTodokeInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットを生成する
    ''' </summary>
    Private Function GetCmmKomonsakiShohizeiTodokeInfoSet() As DataSet
        ' A new instance is built on every call, so each select gets its own data set.
        ' CaseSensitive = True makes string comparisons inside the data set, such as Select filter
        ' expressions, distinguish upper and lower case.
        Dim ds As New CmmKomonsakiShohizeiTodokeInfoData
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohizeiTodokeInfoテーブルへデータの挿入（新規登録）を行う
    ''' </summary>
    Public Overrides Function InsertInfo( _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0, _
                        Optional ByVal UserID As String = "" _
                        ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Forwards every argument unchanged, including the optional defaults, so the interface
        ' member maps to the base implementation.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohizeiTodokeInfoテーブルへデータの更新を行う
    ''' </summary>        
    Public Overrides Function UpdateInfo( _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0, _
                        Optional ByVal UserID As String = "" _
                        ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Same pass-through as InsertInfo, binding ZaiDacInterface.UpdateInfo to the base class.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohizeiTodokeInfoテーブルへデータの削除を行う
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

        ' Without Renban, this one statement removes all rows of the pair. A caller deleting a
        ' single entry needs the three-key overload below.
        sql &= "DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

        ' Returns whatever ExecDelete reports. The choice of connection follows the same rule as
        ' in SelectInfo.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohizeiTodokeInfoテーブルへデータの削除を行う
    ''' </summary>
    Public Function DeleteInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal Renban As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As Integer
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Adding Renban limits the delete to one entry of the pair.
        sql &= "DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        sql &= "(Renban = @Renban)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@Renban", Renban)

        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If
    End Function

#End Region

    ''' <param name="trans">SQLトランザクション（必要に応じて指定）</param>
    ''' <param name="dataVersion">データバージョン（必要に応じて指定：以降の引数も同様）</param>
    Public Function SelectInfo( _
                        ByVal jimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal TodokedeName1 As String, _
                        ByVal TodokedeName2 As String, _
                        ByVal FromJigyoNendo As Date, _
                        ByVal ToJigyoNendo As Date, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Int32 = 0 _
                        ) As DataSet

        Dim sql As New StringBuilder

        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション

        Try

            With sql

                .Append("SELECT ")
                .Append("    JimushoID, ")
                .Append("    NaibuID, ")
                .Append("    Renban, ")
                .Append("    TodokedeName, ")
                .Append("    TeishutsuDate, ")
                .Append("    TekiyoDate, ")
                .Append("    TantoshaName, ")
                .Append("    KakuninshaName, ")
                .Append("    RowVersion, ")
                .Append("    LastUpdateUserID, ")
                .Append("    LastUpdateTime ")
                .Append("FROM M_CmmKomonsakiShohizeiTodokeInfo ")
                .Append("WHERE ")
                .Append("    JimushoID = @JimushoID AND ")
                .Append("    NaibuID = @NaibuID AND ")
                .Append("    TeishutsuDate IS NOT NULL AND ")
                .Append("    TekiyoDate <= @ToJigyoNendo AND ")
                .Append("    ( TodokedeName = @TodokedeName1 OR TodokedeName = @TodokedeName2 ) AND ")
                ' The subquery repeats every outer filter so that the maximum is taken over the
                ' same rows. If it dropped the TeishutsuDate test, for instance, an unsubmitted
                ' row with a later TekiyoDate would set the maximum, and the outer query would
                ' return nothing.
                .Append("    TekiyoDate = ( ")
                .Append("        SELECT ")
                ' When no row qualifies, MAX yields NULL, the equality is never true, and the
                ' result is empty rather than an error. Several rows sharing the maximum date,
                ' such as one per name, all come back. With no ORDER BY, their order is not fixed.
                .Append("            MAX( TekiyoDate ) ")
                .Append("        FROM M_CmmKomonsakiShohizeiTodokeInfo ")
                .Append("        WHERE ")
                .Append("            JimushoID = @JimushoID AND ")
                .Append("            NaibuID = @NaibuID AND ")
                .Append("            TeishutsuDate IS NOT NULL AND ")
                .Append("            TekiyoDate <= @ToJigyoNendo AND ")
                .Append("            ( TodokedeName = @TodokedeName1 OR TodokedeName = @TodokedeName2 ) ")
                .Append("    ) ")

            End With

            With prmCol

                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", NaibuID)
                .Add("@FromJigyoNendo", FromJigyoNendo)
                .Add("@ToJigyoNendo", ToJigyoNendo)
                ' Passing the same name for both simply searches for that one name.
                .Add("@TodokedeName1", TodokedeName1)
                .Add("@TodokedeName2", TodokedeName2)

            End With

            If con Is Nothing Then
                Return MyBase.ExecSelect(sql.ToString, prmCol, AddressOf GetCmmKomonsakiShohizeiTodokeInfoSet, dataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, sql.ToString, prmCol, AddressOf GetCmmKomonsakiShohizeiTodokeInfoSet, dataVersion)
            End If

        Catch ex As Exception
            ' Rethrows the original exception unchanged, keeping its stack trace.
            Throw
        End Try

    End Function

End Class
#End Region
