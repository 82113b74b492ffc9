' Fetches report data through the inherited Invoke with only the user context and the operation
' name "GetData", and casts the reply to ZaiKbKeieiBunsekiOutputResultData.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' CType raises InvalidCastException if the reply is of another type, and a Nothing reply comes
''' back as Nothing.
''' </summary>
Public Class ZaiKbKeieiBunsekiOutputBusinessLogicGW

Inherits ServiceGatewayBase

''' <summary>
''' レポートデータを取得する
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <returns>ZaiKbKeieiBunsekiOutputResultData</returns>
''' <remarks></remarks>
Public Function GetData(ByVal userContext As _
                        UserContextData) _
As ZaiKbKeieiBunsekiOutputResultData
        '2:Invoke実行 (3_0:ダイアログ表示)
        Return _
            CType(Invoke(userContext, "GetData"), ZaiKbKeieiBunsekiOutputResultData)
    End Function
End Class
