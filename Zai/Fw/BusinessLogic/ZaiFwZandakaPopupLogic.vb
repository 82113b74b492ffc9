' Reads the balance popup data and stores where the balance is displayed, with both keyed by the
' office ID and the client's internal ID from the user context. The read goes through
' ZaiZandakaPopupDac, but the write goes through ZaiBasicInfoDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 残高表示ポップアップ処理データ処理クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwZandakaPopupLogic
    Inherits BusinessLogicBase

#Region "Medthos"

    ''' <summary>
    ''' 残高表示ポップアップ情報を取得する。
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <returns>残高表示ポップアップデータを返す</returns>
    ''' <remarks></remarks>
    Public Function GetZandakaPopupData(ByVal UserContext As UserContextData) As ZaiZandakaPopupData

        Dim dac As ZaiZandakaPopupDac
        Dim data As ZaiZandakaPopupData
        Dim JimushoID As String = UserContext.JimushoID
        Dim NaibuID As String = UserContext.Komonsaki.NaibuID

        dac = New ZaiZandakaPopupDac
        ' The DAC's result is returned unchanged, and Nothing is passed for its three trailing
        ' arguments.
        data = dac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, Nothing)

        Return data

    End Function

    ''' <summary>
    ''' 残高表示位置情報を更新する
    ''' </summary>
    ''' <param name="UserContext">端末情報</param>
    ''' <param name="zandakaDispPosition">残高表示位置</param>
    ''' <param name="zandakaDispEmbedPosition">残高表示埋め込み箇所</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function SetZandakaDispInfo(ByVal UserContext As UserContextData, ByVal zandakaDispPosition As String, ByVal zandakaDispEmbedPosition As String) As Int32

        Dim dac As ZaiBasicInfoDac
        Dim retData As Integer
        Dim JimushoID As String = UserContext.JimushoID
        Dim NaibuID As String = UserContext.Komonsaki.NaibuID

        dac = New ZaiBasicInfoDac
        ' Both position strings are passed through without checks, and the method returns the
        ' count the DAC reports.
        retData = dac.UpdateZandakaDispInfo(JimushoID, NaibuID, zandakaDispPosition, zandakaDispEmbedPosition, Nothing, Nothing, Nothing, "")

        Return retData
    End Function

#End Region

End Class
