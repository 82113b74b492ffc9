' Reads and writes the ledger output-style detail settings for the current user context by handing
' each request straight to a new ZaiSwMotochoHyojiShijiResultDac. Neither method keeps state, so
' reads and writes are independent calls.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' 斯波：出力スタイル詳細設定(元帳用) ビジネスロジック
''' </summary>
''' <remarks>出力スタイル詳細設定(元帳用)を操作するビジネスロジック
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiSwMotochoHyojiShijiBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 表示指示用のデータを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <returns>出力スタイル詳細設定(元帳用)のデータセット</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwMotochoHyojiShijiResultData

        ' The result is returned exactly as SelectData produces it; nothing is filtered or
        ' defaulted here.
        Dim dacMotochoHyoji As New ZaiSwMotochoHyojiShijiResultDac

        '出力スタイル詳細設定(元帳用)のデータを取得
        Return dacMotochoHyoji.SelectData(userContext)

    End Function

    ''' <summary>
    ''' 出力スタイル詳細設定(元帳用)の指定されたデータをDBに書き込みます。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="dataResult">出力スタイル詳細設定(元帳用)のデータセット</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiSwMotochoHyojiShijiResultData)

        ' Saving uses the DAC's WriteData, which receives the whole passed result data set
        ' together with the user context.
        Dim dacMotochoHyoji As New ZaiSwMotochoHyojiShijiResultDac

        '出力スタイル詳細設定(元帳用)の指定されたデータをDBに書込
        dacMotochoHyoji.WriteData(userContext, dataResult)

    End Sub

End Class
