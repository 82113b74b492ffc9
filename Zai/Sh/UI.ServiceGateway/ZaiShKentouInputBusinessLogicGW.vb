' Gateway for the review-input screen: fetches client, client operating-results,
' submission-target, staff and review-info data, checks whether consumption tax business-category
' records exist, and sends edited data back. Each method passes its arguments to the inherited
' Invoke under an operation name equal to its own method name. The fetch methods mostly return
' ZaiShKentouInputResultData, which is also the type SetData takes. One fetch instead returns
' CmmKomonsakiEigyoSeisekiData. The class keeps no state between calls.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' 帳票メンテナンスBusinessLogic用のServiceGatewayです。
''' </summary>
Public Class ZaiShKentouInputBusinessLogicGW
    Inherits ServiceGatewayBase

    '=========================== Declare Sub Function ===========================
    ''' <summary>
    ''' 照査先テーブルからデータを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>照査先情報</returns>
    Public Function GetKomonsakiData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData

        ' Sends only the user context, so which client is read depends on what that context
        ' carries.
        Return Invoke(userContext, "GetKomonsakiData")

    End Function

    ''' <summary>
    ''' 照査先営業成績テーブルからデータを取得します。(現在指定中の決算期の一番目の事業年度分)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>照査先営業成績テーブル</returns>
    Public Function GetKomonsakiEigyoSeisekiData(ByVal userContext As UserContextData) As CmmKomonsakiEigyoSeisekiData

        ' Returns CmmKomonsakiEigyoSeisekiData rather than the shared result type, so its result
        ' cannot be handed to SetData directly.
        Return Invoke(userContext, "GetKomonsakiEigyoSeisekiData")

    End Function

    ''' <summary>
    ''' 照査先営業成績テーブルからデータを取得します。(指定決算期以外)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kisu">決算期数</param>
    ''' <returns>照査先テーブル</returns>
    Public Function GetKomonsakiEigyoSeisekiKisuData(ByVal userContext As UserContextData, ByVal kisu As Integer) As ZaiShKentouInputResultData

        ' kisu is the only value sent after userContext and selects the fiscal period number.
        Return Invoke(userContext, "GetKomonsakiEigyoSeisekiKisuData", kisu)

    End Function

    ''' <summary>
    ''' 照査先営業成績テーブルからデータを取得します。(指定決算期以降)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="fromJigyoNendo">開始期首</param>
    ''' <returns>照査先テーブル</returns>
    Public Function GetKomonsakiEigyoSeisekiKikanData(ByVal userContext As UserContextData, ByVal fromJigyoNendo As DateTime) As ZaiShKentouInputResultData

        ' fromJigyoNendo is passed as a DateTime, including its time part, to the operation.
        Return Invoke(userContext, "GetKomonsakiEigyoSeisekiKikanData", fromJigyoNendo)

    End Function

    ''' <summary>
    ''' 提出先データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>提出先情報</returns>
    Public Function GetTodokedeshoData(ByVal userContext As UserContextData, ByVal toJigyoNendo As DateTime, _
                                       ByVal todokedeName1 As String, ByVal todokedeName2 As String) As ZaiShKentouInputResultData

        Return Invoke(userContext, "GetTodokedeshoData", toJigyoNendo, todokedeName1, todokedeName2)

    End Function

    ''' <summary>
    ''' 照査職員データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>照査職員情報</returns>
    Public Function GetShokuinData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData

        ' Takes no filter arguments, so all selection comes from the user context.
        Return Invoke(userContext, "GetShokuinData")

    End Function

    ''' <summary>
    ''' テーブルを検索する（検討情報である）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>照査情報</returns>
    Public Function GetKentoInfoData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData
        ' Returns the review information in the shared result type.
        Return Invoke(userContext, "GetKentoInfoData")
    End Function

    ''' <summary>
    ''' 消費税事業区分テーブルにレコードがあるかどうか
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>True:有り False:無し</returns>
    Public Function IsShzJigyoKazeiRecordAri(ByVal userContext As UserContextData) As Boolean
        ' The result of Invoke is returned directly as the Boolean answer.
        Return Invoke(userContext, "IsShzJigyoKazeiRecordAri")
    End Function

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ZaiShKentouInputResultData)
        ' Any value Invoke returns is discarded, so the caller gets no confirmation from this
        ' method.
        Invoke(userContext, "SetData", data)
    End Sub

    '=========================== end of Declare Sub Function ====================
End Class
