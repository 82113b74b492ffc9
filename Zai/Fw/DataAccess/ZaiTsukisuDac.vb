' Reads month settings for a JimushoID, NaibuID and kiKbn from the table-valued functions
' UF_ZaiFwGetTsukiInfo and UF_ZaiFwGetTsukiInfoEx, ordered by SortNumber. SelectInfo with kiKbn
' fills a CZaiTsukisuData. SelectInfoEx, which also passes the user ID, fills a
' CZaiTsukisuExpansionData. Each dataset is a new case-sensitive instance from its own factory.
' The remaining ZaiDacInterface members satisfy the interface: its SelectInfo overload is marked
' Obsolete as an error, and DeleteInfo, InsertInfo and UpdateInfo return 0 without touching the
' database.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 月数DAC
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.6.0")> _
Public Class ZaiTsukisuDac : Inherits ZaiDacBase : Implements ZaiDacInterface

    ''' <summary>
    ''' 取込月情報の取得を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="komonsakiNaibuID">顧問先内部ID</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>取込月データセット</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal jimushoID As String, _
                               ByVal komonsakiNaibuID As Integer, _
                               ByVal kiKbn As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = Nothing) As DataSet


        ' dataVersion defaults to Nothing, which for an Integer is 0, the same value the interface
        ' overloads spell out.
        Dim commandtext As String
        Dim ps As ParameterCollection

        ' The table-valued function does the selection from its three arguments; ORDER BY
        ' SortNumber fixes the row order callers receive.
        commandtext = "select * from UF_ZaiFwGetTsukiInfo(@JimushoID,@NaibuID,@KiKbn) order by SortNumber"

        ps = New ParameterCollection
        ' komonsakiNaibuID is bound as @NaibuID to match the name used in the function call text.
        ps.Add("@JimushoID", jimushoID)
        ps.Add("@NaibuID", komonsakiNaibuID)
        ps.Add("@KiKbn", kiKbn)

        If (con Is Nothing) Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiTsukisuDataSet), dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiTsukisuDataSet), dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 取込月Ex情報の取得を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="komonsakiNaibuID">顧問先内部ID</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="UserID">ログインユーザーID</param>
    ''' <returns>取込月Exデータセット</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoEx(ByVal jimushoID As String, _
                               ByVal komonsakiNaibuID As Integer, _
                               ByVal kiKbn As Integer, _
                               ByVal UserID As String, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = Nothing) As DataSet


        ' 処理概要　取込月設定テーブル・サンプル必須設定テーブルから該当レコード取得

        Dim commandtext As String
        Dim ps As ParameterCollection

        ' Same pattern as SelectInfo, with the login UserID passed as a fourth argument to the Ex
        ' function.
        commandtext = "select * from UF_ZaiFwGetTsukiInfoEx(@JimushoID,@NaibuID,@KiKbn,@UserID) order by SortNumber"

        ps = New ParameterCollection
        ps.Add("@JimushoID", jimushoID)
        ps.Add("@NaibuID", komonsakiNaibuID)
        ps.Add("@KiKbn", kiKbn)
        ps.Add("@UserID", UserID)


        If (con Is Nothing) Then
            ' The result is a CZaiTsukisuExpansionData, so callers must cast to that type and not
            ' to CZaiTsukisuData.
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiTsukisuExDataSet), dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiTsukisuExDataSet), dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 取込月データセットの取得
    ''' </summary>
    ''' <returns>空の取込月データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiTsukisuDataSet() As DataSet
        ' A fresh empty instance per call, so no rows from an earlier select carry over into the
        ' next result.
        Dim ds As New CZaiTsukisuData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 取込月EXデータセットの取得
    ''' </summary>
    ''' <returns>空の取込月データセット</returns>
    ''' <remarks></remarks>
    Private Function GetZaiTsukisuExDataSet() As DataSet
        ' Same as the other factory, but for the Ex dataset that SelectInfoEx fills.
        Dim ds As New CZaiTsukisuExpansionData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' データセット名称を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns>データセット名称</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Names CZaiTsukisuData, the dataset of SelectInfo; the Ex dataset filled by
            ' SelectInfoEx is not named here.
            Return "CZaiTsukisuData"
        End Get
    End Property

    ''' <summary>
    ''' 存在確認を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Obsolete("インターフェイスの実装のために作成しましたが使用しないでください。", True)> _
    Public Overloads Function SelectInfo( _
                       ByVal jimushoID As String, _
                       ByVal naibuID As Integer, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
        ' Because Obsolete is set with error True, any call the compiler binds to this overload
        ' fails to build. A call with just jimushoID and naibuID binds here, while one that adds
        ' an Integer kiKbn binds to the overload with kiKbn. Calls made through ZaiDacInterface
        ' still compile and get Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' 削除処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo( _
                       ByVal jimushoID As String, _
                       ByVal naibuID As Integer, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal dataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Return Nothing in an Integer function yields 0, so a caller sees zero rows deleted and
        ' the database is not touched.
        Return Nothing
    End Function

    ''' <summary>
    ''' 挿入処理を行います。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function InsertInfo(ByVal ds As DataSet, _
                     Optional ByVal con As SqlConnection = Nothing, _
                     Optional ByVal trans As SqlTransaction = Nothing, _
                     Optional ByVal dataVersion As Integer = Nothing, _
                     Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Returns 0 and writes nothing, in the same way.
        Return Nothing
    End Function

    ''' <summary>
    ''' 更新処理を行います。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function UpdateInfo(ByVal ds As DataSet, _
                         Optional ByVal con As SqlConnection = Nothing, _
                         Optional ByVal trans As SqlTransaction = Nothing, _
                         Optional ByVal dataVersion As Integer = Nothing, _
                         Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Returns 0 and updates nothing.
        Return Nothing
    End Function
End Class
