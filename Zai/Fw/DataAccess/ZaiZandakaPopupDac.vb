' Reads, inserts, updates and deletes ZaiZandakaPopupData rows through ZaiDacBase, without
' hand-written SQL. SelectInfo and DeleteInfo fill one parameter collection with @JimushoID and
' @NaibuID. They pass it, together with an empty ZaiZandakaPopupData, to GetSelectSQL or
' GetDeleteSQL to obtain the statement, then run that statement with the same collection. Selected
' rows come back in the case-sensitive dataset from GetZandakaPopupSet. Inserts go through
' InsertInfoBulkCopy, while updates use UpdateInfo.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Base
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("11.0.0")>
Public Class ZaiZandakaPopupDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "定数"

#End Region

    ''' <summary>
    ''' データセット識別子
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiZandakaPopupData"
        End Get
    End Property

    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The collection must be filled before GetSelectSQL is called, because that call receives
        ' it and the statement it returns is executed with the same collection.
        Dim param As New DacBase.ParameterCollection

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' NaibuID is added alongside JimushoID, so both values are available to the statement
        ' GetSelectSQL builds.
        param.Add("@NaibuID", NaibuID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' The new ZaiZandakaPopupData here serves only as input to GetSelectSQL; the dataset
            ' handed back to the caller comes from GetZandakaPopupSet. The two branches build the
            ' same statement and differ only in whether con and trans are passed.
            Return ExecSelect(MyBase.GetSelectSQL(New ZaiZandakaPopupData, param, ""), param, New DacBase.GetDataSet(AddressOf GetZandakaPopupSet), DataVersion)
        Else
            Return ExecSelect(con, trans, MyBase.GetSelectSQL(New ZaiZandakaPopupData, param, ""), param, New DacBase.GetDataSet(AddressOf GetZandakaPopupSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' データセットの取得
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    Private Function GetZandakaPopupSet() As DataSet

        ' Invoked through the GetDataSet delegate given to ExecSelect. It returns a new instance
        ' on every call.
        Dim ds As New ZaiZandakaPopupData
        ' String comparisons within the dataset distinguish case, so 'a' and 'A' are different
        ' values for Select, filters and constraints.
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
        ' Inserts take the base InsertInfoBulkCopy path, while UpdateInfo below stays on the base
        ' UpdateInfo. The override still binds to ZaiDacInterface.InsertInfo.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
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

        ' Binds ZaiDacBase.UpdateInfo to the interface, with every argument passed through.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function


    '-----------------------------------------------------------------------
    ' DeleteInfo（主キーの指定なし）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の削除
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer Implements ZaiDacInterface.DeleteInfo

        ' parameter and sql
        Dim param As New DacBase.ParameterCollection

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' The delete statement is produced the same way as the select, from an empty
        ' ZaiZandakaPopupData and this collection via GetDeleteSQL. The collection is therefore
        ' filled first.
        param.Add("@NaibuID", NaibuID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' trans reaches ExecDelete only when a connection is passed.
            Return ExecDelete(MyBase.GetDeleteSQL(New ZaiZandakaPopupData, param), param, DataVersion)
        Else
            Return ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiZandakaPopupData, param), param, DataVersion)
        End If

    End Function

End Class
