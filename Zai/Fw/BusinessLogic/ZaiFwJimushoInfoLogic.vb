' Reads the office information for the office and client in the user context, then passes it to
' ZaiFwCommonLogic.ClearJimushoName before returning it, so callers never get the row exactly as
' read.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' -----------------------------------------------------------------------------
''' <summary>
'''     財産Framework事務所情報Bクラス
''' </summary>
''' <remarks>
'''     財産Framework事務所情報の取得処理を行う
''' </remarks>
''' <history>
''' 	2010/05/18	新規作成
'''     2011/04/05  各メソッドに「指導書準拠」の説明を削除
''' </history>
''' -----------------------------------------------------------------------------
''' 
<ClassVersion("1.8.0")> _
Public Class ZaiFwJimushoInfoLogic
    Inherits BusinessLogicBase

    Public Function GetJimushoInfoData(ByVal UserContext As UserContextData) As CmmJimushoInfoData
        Dim dac As New CmmJimushoInfoDac

        Dim DS As CmmJimushoInfoData
        ' The context is passed to ClearJimushoName along with the data, and that step runs on
        ' every call.
        DS = CType(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID), CmmJimushoInfoData)

        'サブシステム名を消去する処理
        ZaiFwCommonLogic.ClearJimushoName(UserContext, DS)

        Return DS
    End Function

End Class
