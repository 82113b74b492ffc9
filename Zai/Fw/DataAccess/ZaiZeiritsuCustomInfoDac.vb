' Reads, inserts, updates and deletes ZaiZeiritsuCustomInfoData rows through ZaiDacBase, without
' hand-written SQL. SelectInfo and DeleteInfo put @JimushoID and @NaibuID into one parameter
' collection. They hand it, with an empty ZaiZeiritsuCustomInfoData, to GetSelectSQL or
' GetDeleteSQL, and execute the returned statement with that same collection. Selected rows are
' returned in the case-sensitive dataset from GetZaiZeiritsuCustomInfoSet. Inserts and updates
' pass straight to the base InsertInfo and UpdateInfo.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Base
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Public Class ZaiZeiritsuCustomInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "定数"

#End Region

    ''' <summary>
    ''' データセット識別子
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiZeiritsuCustomInfoData"
        End Get
    End Property

    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Both parameters go into this collection before GetSelectSQL sees it, since the generated
        ' statement is then run with the same collection.
        Dim param As New DacBase.ParameterCollection

        ' パラメータの設定
        param.Add("@JimushoID", jimushoID)
        ' The lower-case argument names do not affect the parameter names, which stay @JimushoID
        ' and @NaibuID.
        param.Add("@NaibuID", naibuID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' The empty ZaiZeiritsuCustomInfoData exists only to feed GetSelectSQL. The returned
            ' rows land in the dataset from GetZaiZeiritsuCustomInfoSet. The branches differ only
            ' in passing con and trans.
            Return ExecSelect(MyBase.GetSelectSQL(New ZaiZeiritsuCustomInfoData, param, ""), param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuCustomInfoSet), DataVersion)
        Else
            Return ExecSelect(con, trans, MyBase.GetSelectSQL(New ZaiZeiritsuCustomInfoData, param, ""), param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuCustomInfoSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' データセットの取得
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    Private Function GetZaiZeiritsuCustomInfoSet() As DataSet

        ' Invoked through the GetDataSet delegate passed to ExecSelect, producing a new dataset
        ' for every select.
        Dim ds As New ZaiZeiritsuCustomInfoData
        ' String comparisons in this dataset distinguish case, so 'a' and 'A' are kept apart by
        ' Select, filters and unique constraints.
        ds.CaseSensitive = True

        Return ds

    End Function

    '-----------------------------------------------------------------------
    ' InsertInfo
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の登録
    ''' </summary>
    ''' <param name="ds">対象のデータセット</param>
    ''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
    ''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
    ''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
    ''' <returns>影響を受けたテーブルの行数</returns>
    Overrides Overloads Function InsertInfo(ByVal ds As DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "" _
                                            ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Binds ZaiDacBase.InsertInfo to ZaiDacInterface.InsertInfo and returns the base result
        ' unchanged.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '-----------------------------------------------------------------------
    ' UpdateInfo
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の更新
    ''' </summary>
    ''' <param name="ds">対象のデータセット</param>
    ''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
    ''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
    ''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
    ''' <returns>影響を受けたテーブルの行数</returns>
    Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "" _
                                            ) As Integer Implements ZaiDacInterface.UpdateInfo

        ' Binds ZaiDacBase.UpdateInfo to ZaiDacInterface.UpdateInfo the same way.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function


    '-----------------------------------------------------------------------
    ' DeleteInfo（主キーの指定なし）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の削除
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer Implements ZaiDacInterface.DeleteInfo

        ' parameter and sql
        Dim param As New DacBase.ParameterCollection

        ' パラメータの設定
        param.Add("@JimushoID", jimushoID)
        ' GetDeleteSQL receives this filled collection and builds the DELETE text from it and an
        ' empty ZaiZeiritsuCustomInfoData, so both Adds must come first.
        param.Add("@NaibuID", naibuID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' Without con, trans is not passed to ExecDelete. With con, it is forwarded as given.
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiZeiritsuCustomInfoData, param), param, DataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiZeiritsuCustomInfoData, param), param, DataVersion)
        End If

    End Function

End Class
