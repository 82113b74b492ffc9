' Wraps data access for the per-usage settings of one adjustment account. Two readers return the
' check data for one account or the settings table for the whole office and client, and a third
' reads the category-name master. One writer replaces an account's settings by deleting and then
' inserting. The methods keep no state and create their own DAC on each call, so they need no call
' order.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' CF調整科目別CF集計チェックロジック。
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfChoseiKamokuShukeiCheckLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 調整科目用途設定チェック用データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="choseiInputKbn">調整入力区分</param>
    ''' <param name="choseiKamokuNaibuID">調整科目内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetChoseiKamokuInyoSettei(ByVal userContext As UserContextData, _
                                               ByVal choseiInputKbn As String, _
                                               ByVal choseiKamokuNaibuID As Integer) _
                                               As Data.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData

        '調整科目用途設定テーブル情報を取得
        Dim DeleteInsertDac As New DataAccess.ZaiCfCfChoseiKamokuInyoSetteiDac

        ' Rows are selected by the userContext plus the account's ChoseiInputKbn and
        ' ChoseiKamokuNaibuID, then cast to the check data set type.
        Return DirectCast(DeleteInsertDac.SelectInfoCfChoseiKamokuInyo(userContext, choseiInputKbn, choseiKamokuNaibuID, Nothing, Nothing, 0), Data.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData)

    End Function

    ''' <summary>
    ''' 調整科目用途設定テーブル情報を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetChoseiKamokuInyoSetteiData(ByVal userContext As UserContextData) As Fw.Data.ZaiCFChoseiKamokuInyoSetteiData

        Dim dac As New DataAccess.ZaiCfCfChoseiKamokuInyoSetteiDac
        ' The DAC is cast to the Fw ZaiCFChoseiKamokuInyoSetteiDac type so that the SelectInfo
        ' taking JimushoID and Komonsaki.NaibuID is the one called.
        Return DirectCast(DirectCast(dac, Fw.DataAccess.ZaiCFChoseiKamokuInyoSetteiDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), Fw.Data.ZaiCFChoseiKamokuInyoSetteiData)

    End Function
    ''' <summary>
    ''' 区分名情報(23)のデータセットを取得します。
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <returns>区分名情報のデータセット</returns>
    ''' <remarks></remarks>
    Public Function GetKbnNameInfo(ByVal usercontext As UserContextData) As Fw.Data.ZaiKbnNameInfoData

        Dim dac As New DataAccess.ZaiCfKbnNameInfoDac
        ' Only JimushoID scopes this query; the client ID is not passed.
        Return DirectCast(dac.SelectInfoKbnName23(usercontext.JimushoID, Nothing, Nothing, 0), Fw.Data.ZaiKbnNameInfoData)

    End Function

    ''' <summary>
    ''' 調整科目用途設定情報を一旦削除し新規に登録します
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="choseiInputKbn">調整入力区分</param>
    ''' <param name="choseiKamokuNaibuID">調整科目内部ID</param>
    ''' <param name="shukeiCheckData">登録する調整科目用途設定情報</param>
    ''' <remarks></remarks>
    Public Sub DeleteInsertCfChosei(ByVal usercontext As UserContextData, _
                                    ByVal choseiInputKbn As String, _
                                    ByVal choseiKamokuNaibuID As Integer, _
                                    ByVal shukeiCheckData As Data.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData)

        ' The delete always runs before the insert, so passing a data set with no rows simply
        ' clears the account's settings.
        Dim DeleteInsertDac As New DataAccess.ZaiCfCfChoseiKamokuInyoSetteiDac

        '調整科目用途設定を削除する
        DeleteInsertDac.DeleteInfoSettei(usercontext, choseiInputKbn, choseiKamokuNaibuID, Nothing, Nothing, 0)
        '登録対象がある場合のみ登録
        If shukeiCheckData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count <> 0 Then
            DeleteInsertDac.InsertInfoSettei(usercontext, choseiInputKbn, choseiKamokuNaibuID, shukeiCheckData, Nothing, Nothing, 0)
        End If

    End Sub

End Class
