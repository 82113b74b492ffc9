' Returns the input-category name entries for the office in the user context, read through
' ZaiKbnNameInfoDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwInputKbnLogic
    Inherits BusinessLogicBase

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     入力区分情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>入力区分情報</returns>
    ''' <history>
    '''     2011/01/06	新規作成
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function GetInputKbn(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
        Dim dac As New ZaiKbnNameInfoDac

        ' KbnNameID is fixed at 1, and no client ID is passed, so every client of the same office
        ' gets the same result.
        Return CType(dac.SelectInfoFwKbnNameID(userContext.JimushoID, 1, Nothing, Nothing), ZaiKbnNameInfoData)
    End Function
End Class
