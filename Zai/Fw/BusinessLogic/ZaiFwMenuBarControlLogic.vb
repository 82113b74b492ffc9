' Returns the menu bar control data for the office and client in the user context through a single
' Dac select. The dataset is returned as the Dac gives it, with no empty check and no caching
' between calls.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 更新日:2010/07/02
''' 更新内容:InputScreenKbn追加
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwMenuBarControlLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' メニューバー制御データを取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMenuBarControlData(ByVal UserContext As Framework.Data.UserContextData) As ZaiMenuBarControlData

        Dim ZaiMenuBarControlDac As New ZaiMenuBarControlDac
        Dim ZaiMenuBarControlDS As ZaiMenuBarControlData
        ZaiMenuBarControlDS = ZaiMenuBarControlDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return ZaiMenuBarControlDS

    End Function

End Class
