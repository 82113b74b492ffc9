' Reads and deletes rows of the M_CmmKomonsakiYakuinInfo table for a JimushoID and NaibuID pair,
' either across all YakuinID values or for a single YakuinID. Each method builds parameterised SQL
' for ExecSelect or ExecDelete of ZaiDacBase, switching to the connection and transaction
' overloads only when the caller passes a connection. Selects pass GetCmmKomonsakiYakuinInfoSet by
' delegate, tied to the typed CmmKomonsakiYakuinInfoData set. Insert and update forward unchanged
' to the base class, and only the two-key select and delete are mapped to ZaiDacInterface.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

#Region "M_CmmKomonsakiYakuinInfo用データアクセス"

Public Class CmmKomonsakiYakuinInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "コーディング"
    ''' <summary>
    ''' Must stay equal to the class name instantiated in GetCmmKomonsakiYakuinInfoSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
            Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "CmmKomonsakiYakuinInfoData"
        End Get
    End Property

    ''' <summary>
    ''' CmmKomonsakiYakuinInfo主キーの値を条件にデータを取得する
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

        ' YakuinID is not in the condition, so this returns every YakuinID row of the pair. Both
        ' ORDER BY columns are fixed by the WHERE clause, so they leave the order among those rows
        ' open.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiYakuinInfo "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        ' Names must match the placeholders in the SQL text exactly. Values are bound, never
        ' concatenated into the statement.
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)


        ' With no connection, the base overload without connection arguments runs. Otherwise con
        ' and trans go through as given, even when trans is Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiYakuinInfoSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiYakuinInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' CmmKomonsakiYakuinInfo主キーの値を条件にデータを取得する
    ''' </summary>
    Public Function SelectInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal YakuinID As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As DataSet
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Narrows the key to one YakuinID. Here the ORDER BY is likewise fully fixed by the WHERE
        ' clause. This overload is reachable only through the concrete class, not ZaiDacInterface.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiYakuinInfo "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
        sql &= "YakuinID = @YakuinID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "YakuinID"


        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@YakuinID", YakuinID)


        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiYakuinInfoSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiYakuinInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットを生成する
    ''' </summary>
    Private Function GetCmmKomonsakiYakuinInfoSet() As DataSet
        ' A fresh instance per call keeps results from separate selects apart. CaseSensitive =
        ' True makes string comparisons inside the data set, such as Select filters, distinguish
        ' case.
        Dim ds As New CmmKomonsakiYakuinInfoData
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' CmmKomonsakiYakuinInfoテーブルへデータの挿入（新規登録）を行う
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
    ''' CmmKomonsakiYakuinInfoテーブルへデータの更新を行う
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
    ''' CmmKomonsakiYakuinInfoテーブルへデータの削除を行う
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

        ' Without YakuinID, this deletes every row of the pair in one statement. A caller removing
        ' one entry needs the three-key overload.
        sql &= "DELETE FROM M_CmmKomonsakiYakuinInfo "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

        ' Returns whatever ExecDelete reports, under the same connection rule as the selects.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' CmmKomonsakiYakuinInfoテーブルへデータの削除を行う
    ''' </summary>
    Public Function DeleteInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        ByVal YakuinID As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As Integer
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Adding YakuinID limits the delete to a single entry of the pair.
        sql &= "DELETE FROM M_CmmKomonsakiYakuinInfo "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        sql &= "(YakuinID = @YakuinID)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)
        prmCol.Add("@YakuinID", YakuinID)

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
