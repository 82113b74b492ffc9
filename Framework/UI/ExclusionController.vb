' Registers, releases and checks exclusion locks for screens by passing each call's arguments
' straight to a new FwkExclusionLogicGW and returning its result unchanged. No state is kept
' between calls, so register, check and release may be called on one instance or on different
' ones.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面からの排他の登録・解除・確認（FwkExclusionLogicGW を呼ぶ）
    ''' </summary>
    Public Class ExclusionController

        ''' <summary>排他を登録します</summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="param">排他パラメータ</param>
        ''' <param name="level">排他レベル</param>
        ''' <param name="isRetry">再試行か</param>
        Public Function ExclusionRegister(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal isRetry As Boolean) As ExclusionResultData
            ' A new gateway object for each call. Anything the gateway throws reaches the caller
            ' unhandled.
            Return New FwkExclusionLogicGW().ExclusionRegister(userContext, param, level, isRetry)
        End Function

        ''' <summary>排他を解除します</summary>
        ''' <param name="isAll">同じ機能のものをすべて解除するか</param>
        Public Function ExclusionRelease(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal isAll As Boolean) As ExclusionResultData
            Return New FwkExclusionLogicGW().ExclusionRelease(userContext, param, isAll)
        End Function

        ''' <summary>排他の状態を確認します</summary>
        Public Function ExclusionCheck(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal isRetry As Boolean) As ExclusionResultData
            Return New FwkExclusionLogicGW().ExclusionCheck(userContext, param, level, isRetry)
        End Function

    End Class

End Namespace
