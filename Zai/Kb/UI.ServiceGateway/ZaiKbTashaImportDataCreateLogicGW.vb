' Exposes two calls through the inherited Invoke whose replies are converted to String with CStr
' rather than cast to a result-data type.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' MapKeiei3TokiDataChushutsu sends toTsukisu and then the two Boolean flags kessanShiwakeKbn and
''' bumonOutputKbn, in that order, after its operation name.
''' </summary>
Public Class ZaiKbTashaImportDataCreateLogicGW

Inherits ServiceGatewayBase
''' <summary>
''' レポートデータの生成を行う。
''' </summary>
''' <param name="userContext">コンテキスト情報</param>
''' <param name="toTsukisu">決算期月</param>
''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
''' <param name="bumonOutputKbn">部門別出力区分</param>
''' <returns>レポートの出力結果</returns>
''' <remarks></remarks>
Public Function MapKeiei3TokiDataChushutsu(ByVal userContext As _
			UserContextData, ByVal toTsukisu As Integer, ByVal kessanShiwakeKbn As Boolean, ByVal bumonOutputKbn As Boolean) _
As String
'2:Invoke実行 ( 2_0:出力 )
Return _
CStr(Invoke(userContext, "MapKeiei3TokiDataChushutsu", toTsukisu, kessanShiwakeKbn, bumonOutputKbn))
End Function

''' <summary>
''' Sends no values beyond the user context and the operation name "MapKeiei3GokiDataChushutsu".
''' </summary>
Public Function MapKeiei3GokiDataChushutsu(ByVal userContext As _
			UserContextData) _
As String
                             '2:Invoke実行 ( 2_0:出力 )
Return _
CStr(Invoke(userContext, "MapKeiei3GokiDataChushutsu"))
            End Function
End Class
