' Thin access layer over the Torihikisaki master, its use-count table and the today-invoice table.
' Each method builds a new data access object and passes it JimushoID and Komonsaki.NaibuID from
' the user context, or the whole context for the use-count merge. Each method returns the result
' unchanged, and nothing is kept between calls.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 起票サキ情報設定ロジック
''' </summary>
''' <remarks>
''' 起票サキ情報を設定するロジック。
''' </remarks>
Public Class ZaiFwTorihikisakiLogic
    Inherits BusinessLogicBase


#Region "起票サキ情報の取得処理"

    ''' <summary>
    ''' 起票サキ情報の取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetTorihikisakiData(ByVal UserContext As UserContextData) _
        As Zai.Fw.Data.CmmTorihikisakiData

        '----- 起票サキ情報マスタのデータアクセス
        Dim CmmTorihikisakiDac As New Zai.Fw.DataAccess.CmmTorihikisakiDac

        ' Selection is scoped by office and client only; no further filtering is applied here.
        Return CmmTorihikisakiDac.SelectInfo(UserContext.JimushoID, _
                                             UserContext.Komonsaki.NaibuID)

    End Function

    ''' <summary>
    ''' 起票サキ情報の取得(処理見出し単価更新用)
    ''' </summary>
    Public Function SelectTorihikisakiUpdateTargetData(ByVal userContext As UserContextData) As CmmTorihikisakiData

        '起票サキ情報の取得
        Return (New CmmTorihikisakiDac).SelectUpdateTargetData(userContext.JimushoID, _
                                                               userContext.Komonsaki.NaibuID)

    End Function

#End Region


#Region "起票サキ情報使用回数の取得処理"

    ''' <summary>
    ''' 起票サキ情報使用回数の取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetTorihikisakiUseStatusData(ByVal UserContext As UserContextData) _
        As Zai.Fw.Data.ZaiTorihikisakiUseStatusInfoData

        ' A new ZaiTorihikisakiUseStatusInfoDac is made for each call and is not kept afterwards.
        Return (New Zai.Fw.DataAccess.ZaiTorihikisakiUseStatusInfoDac). _
                SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

    End Function

    ''' <summary>
    ''' 起票サキ使用回数のマージ処理
    ''' </summary>
    Public Function MargeUseCount(ByVal UserContext As UserContextData, _
                                  ByVal UseCountData As Dictionary(Of String, Integer)) As Integer

        ' Unlike the other methods, this one passes the whole user context with the string-keyed
        ' dictionary of use counts, and returns the Integer result from the data access object
        ' unchanged.
        Return (New Zai.Fw.DataAccess.ZaiTorihikisakiUseStatusInfoDac). _
                MargeUseCount(UserContext, UseCountData)

    End Function

#End Region

#Region "本日納品書情報の取得処理"

    ''' <summary>
    ''' 本日納品書情報の取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetTodayInvoiceInfoData(ByVal UserContext As UserContextData) _
        As Zai.Fw.Data.ZaiTodayInvoiceInfoData

        ' Reads through SelectUseData rather than SelectInfo, with the same office and client
        ' keys.
        Return (New Zai.Fw.DataAccess.ZaiTodayInvoiceInfoDac). _
                SelectUseData(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

    End Function

    ''' <summary>
    ''' Writes the caller's today-invoice data set through ExecMarge and returns its Integer result.
    ''' </summary>
    Public Function MargeTodayInvoiceInfoData(ByVal userContext As UserContextData, ByVal ds As ZaiTodayInvoiceInfoData) As Integer

        ' Only the data set, office, client and user ID come from the caller; every other
        ' ExecMarge argument is fixed in this call.
        Return (New ZaiTodayInvoiceInfoDac).ExecMarge(ds, userContext.JimushoID, userContext.Komonsaki.NaibuID, String.Empty, False, True, Nothing, Nothing, 0, userContext.User.UserID)

    End Function

#End Region

End Class
