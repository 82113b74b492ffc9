' Client-side gateways that forward calls to server business logic through
' ServiceGatewayBase.Invoke. Each call names the server method by a string, so each string must
' match the method name on the logic it calls.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ka.Data

Namespace ServiceGateway

    ''' <summary>
    ''' 予算管理表の出力様式の更新（ZaiKaYosanKanriOutputBusinessLogic を呼ぶ）
    ''' </summary>
    Public Class ZaiKaYosanKanriOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        Public Sub UpdateOutputStyle(ByVal userContext As UserContextData)
            Me.Invoke(userContext, "UpdateOutputStyle")
        End Sub

    End Class

    ''' <summary>
    ''' 予算管理表（白紙）の帳票データ（ZaiKaYosanKanriOutputCreateLogic を呼ぶ）
    ''' </summary>
    Public Class ZaiKaYosanKanriOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKaYosanKanriInputData) As ResultData
            ' DirectCast throws if Invoke returns something other than ResultData; Nothing passes
            ' through as Nothing.
            Return DirectCast(Me.Invoke(userContext, "CreateReportData", inputData), ResultData)
        End Function

    End Class

    ''' <summary>
    ''' 予算管理表（専用用紙）の帳票データ（ZaiKaYosanKanriFormOutputCreateLogic を呼ぶ）
    ''' </summary>
    Public Class ZaiKaYosanKanriFormOutputCreateLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Uses the same method string as the blank-form gateway; only the gateway class picks
        ''' which logic runs.
        ''' </summary>
        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKaYosanKanriInputData) As ResultData
            Return DirectCast(Me.Invoke(userContext, "CreateReportData", inputData), ResultData)
        End Function

    End Class

End Namespace
