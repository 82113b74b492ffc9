' Loads a client's color display settings from ZaiColorDisplaySettingDac and converts them into
' ZaiFwColorSearchShijiData for callers. It also writes that form back through one of two DAC
' update methods, one for keyword colors and one for KeigenZei colors. Every write passes the user
' ID from the context along with the office ID and client NaibuID.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library

'/**************************************************/
'/　モジュール名：ZaiFwColorDisplaySettingLogic　　　　　　/
'/**************************************************/
Public Class ZaiFwColorDisplaySettingLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' キーワードによる検索色設定のデータ取得
    ''' </summary>
    ''' <param name="userContext">（Dataclass)ユーザー情報</param>
    ''' <returns>キーワードによる検索色設定のデータ</returns>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiFwColorSearchShijiData
        Dim dac As New ZaiColorDisplaySettingDac
        ' CType is used here, so a result of another type throws InvalidCastException rather than
        ' giving Nothing.
        Dim colorDisplaySettingData As ZaiColorDisplaySettingData = CType(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiColorDisplaySettingData)
        Dim fwColorSearchShijiData As New ZaiFwColorSearchShijiData
        ' Callers receive only the converted ZaiFwColorSearchShijiData, never the raw DAC data
        ' set.
        fwColorSearchShijiData.SetValue(colorDisplaySettingData)
        Return fwColorSearchShijiData
    End Function
    ''' <summary>
    ''' キーワードによる検索色設定の変更、登録
    ''' </summary>
    ''' <param name="userContext">（Dataclass)ユーザー情報</param>
    Public Sub SetColorData(ByVal userContext As UserContextData, ByVal colorSearchShijiData As ZaiFwColorSearchShijiData)
        Dim dac As New ZaiColorDisplaySettingDac
        ' Only the keyword color settings are written; SetKeigenZeiColorData below takes the same
        ' arguments but calls UpdateKeigenZeiColorData instead.
        dac.UpdateColorData(userContext.JimushoID, userContext.Komonsaki.NaibuID, colorSearchShijiData, userContext.User.UserID, Nothing, Nothing, 0)
    End Sub
    ''' <summary>
    ''' 軽減税設定の変更、登録
    ''' </summary>
    ''' <param name="userContext">（Dataclass)ユーザー情報</param>
    Public Sub SetKeigenZeiColorData(ByVal userContext As UserContextData, ByVal colorSearchShijiData As ZaiFwColorSearchShijiData)
        Dim dac As New ZaiColorDisplaySettingDac
        ' Takes the same data type as SetColorData, so the DAC method called, not the argument,
        ' decides which settings are written.
        dac.UpdateKeigenZeiColorData(userContext.JimushoID, userContext.Komonsaki.NaibuID, colorSearchShijiData, userContext.User.UserID, Nothing, Nothing, 0)
    End Sub
End Class
