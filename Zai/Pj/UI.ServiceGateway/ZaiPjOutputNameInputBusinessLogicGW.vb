' Gateway for the report-title screen, whose three calls each reach the inherited Invoke under a
' literal operation name equal to the method name. GetData returns a
' ZaiPjOutputNameInputResultData, and SetData takes that same type, so a caller can edit what
' GetData returned and send it back. GetInitialData instead returns a ZaiProjectChohyoNameData for
' one Integer ID.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjOutputNameInputBusinessLogicGW
    Inherits ServiceGatewayBase

    '**************************************
    ' 機能　：  表示データを取得する
    ' 引数　：  userContext          : ユーザーコンテキスト
    ' 返り値：  ZaiPjOutputNameInputResultData
    ' 機能説明：
    '           
    ' 備考：
    '**************************************
    Public Function GetData(ByVal userContext As UserContextData) As ZaiPjOutputNameInputResultData

        ' No argument array is passed here; only the user context and the operation name reach
        ' Invoke.
        Return CType(Me.Invoke(userContext, "GetData"), ZaiPjOutputNameInputResultData)

    End Function

    '**************************************
    ' 機能　：  新しい表題をセットする
    ' 引数　：  userContext          : ユーザーコンテキスト
    '           dataResult           : （ ZaiPjOutputNameInputResultData ）新しい表題データ
    ' 返り値：
    ' 機能説明：
    '           
    ' 備考：
    '**************************************
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiPjOutputNameInputResultData)

        ' dataResult is sent as is in a one-element array, and any value Invoke returns is
        ' discarded.
        Me.Invoke(userContext, "SetData", New Object() {dataResult})

    End Sub

    '**************************************
    ' 機能　：  初期登録の表題データを取得する
    ' 引数　：  userContext     : ユーザーコンテキスト
    '           kamokuTaikeiID  : 表示する科目体系ID
    ' 返り値：  Fw.Data.ZaiProjectChohyoNameData : 表題データ
    ' 機能説明：
    '           科目体系の新しい表題を作成する時に初期登録用の表題データを取得します。
    ' 備考：
    '**************************************
    Public Function GetInitialData(ByVal userContext As UserContextData, ByVal kamokuTaikeiID As Integer) As ZaiProjectChohyoNameData

        ' The Integer ID is boxed into the array, and the reply is cast to
        ' ZaiProjectChohyoNameData rather than to the screen's result type.
        Return CType(Me.Invoke(userContext, "GetInitialData", New Object() {kamokuTaikeiID}), ZaiProjectChohyoNameData)

    End Function

End Class
