' Gives the UI two calls into the service layer for ZaiKbKoteihiHiritsuResultData, both made
' through the inherited Invoke with the user context and an operation name. GetData sends the
' given data object and returns the reply cast back to the same type, while SetData sends its data
' object and ignores whatever Invoke returns.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Neither method keeps state of its own, since the class has no fields, so this class puts no
''' order on the two calls.
''' </summary>
Public Class ZaiKbKoteihiHiritsuBusinessLogicGW

    Inherits ServiceGatewayBase


    ''' <summary>
    ''' Ｄ/Ｂリスト画面の登録時、検索実行時に
    ''' １行選択に対応したデータを出力する。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="dataResult">ZaiKbKoteihiHiritsuResultDataを選択された行で更新して渡す。PK情報を元にサービス内では再度検索する</param>
    ''' <returns>ZaiKbKoteihiHiritsuResultData</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As _
                      UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuResultData) As ZaiKbKoteihiHiritsuResultData
        '2:Invoke実行 (3_0:ダイアログ表示)
        Return _
            CType(Invoke(userContext, "GetData", dataResult), ZaiKbKoteihiHiritsuResultData)
    End Function


    ''' <summary>
    ''' (記入欄、新規登録、更新、複写）の初期表示時に
    ''' 実データにて表示をおこなう。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="dataResult">初期的に表示したいビジネスデータをBusinessBaseで設定する</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As _
                       UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuResultData)
        '2:Invoke実行 (4_0:初期表示)
        Invoke(userContext, "SetData", dataResult)
    End Sub
End Class
