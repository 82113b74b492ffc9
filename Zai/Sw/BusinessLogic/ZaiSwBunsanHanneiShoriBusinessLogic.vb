' Returns a ZaiSwBunsanHanneiResultData for a user context by handing the context unchanged to
' ZaiSwBunsanHanneiResultDac.SelectData, with no logic of its own.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' 分散入力データ反映処理 ビジネスロジック
''' </summary>
Public Class ZaiSwBunsanHanneiShoriBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 利用者ごとの反映待ち仕訳（仕訳伝票一時テーブル）の件数を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <returns>分散入力データ反映処理結果データ</returns>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwBunsanHanneiResultData

        ' A new data-access object is built on each call, so nothing is kept between calls.
        Return New ZaiSwBunsanHanneiResultDac().SelectData(userContext)

    End Function

End Class
