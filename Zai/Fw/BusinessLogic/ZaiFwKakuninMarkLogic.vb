' Returns the confirmation-mark data for the office and client in the user context, read through
' ZaiKakuninMarkDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwKakuninMarkLogic
    Inherits BusinessLogicBase

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     確認マークマスタの情報を均衡表へ移送したデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>確認マークマスタ情報</returns>
    ''' <history>
    '''     2011/02/04	新規作成
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function GetKakuninMark(ByVal userContext As UserContextData) As ZaiKakuninMarkData
        Dim dac As New ZaiKakuninMarkDac
        ' The result is cast to ZaiKakuninMarkData and returned with no row check, so an empty
        ' result reaches the caller as is.
        Return CType(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiKakuninMarkData)
    End Function

End Class
