Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>適用コード情報設定ロジック</summary>
''' <remarks>適用コード情報を設定するロジック。</remarks>
Public Class ZaiFwTekiyoCodeLogic
    Inherits BusinessLogicBase

#Region "メソッド"

    ''' <summary>
    ''' 適用コード情報を取得する
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetTekiyoCodeData(ByVal UserContext As UserContextData) As ZaiTekiyoCodeData

        '---- 適用コード情報マスタのデータアクセス
        Dim ZaiTekiyoCodeDac As New Zai.Fw.DataAccess.ZaiTekiyoCodeDac

        '適用コード情報マスタを取得
        Return ZaiTekiyoCodeDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

    End Function

#End Region

End Class
