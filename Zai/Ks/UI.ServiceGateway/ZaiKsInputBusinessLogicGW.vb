' Reads and writes input data for statement items through the gateway base's Invoke. GetData and
' SetData carry the same ZaiKsInputResultData type in opposite directions, so a result read with
' GetData can be edited and sent back through SetData. Every call names its operation with a
' string equal to the method name.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports System.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiKsInputBusinessLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 入力データをゲットします。
    ''' </summary>
    Public Function GetData(userContext As UserContextData) As ZaiKsInputResultData
        ' The reply is cast to the same type that SetData takes.
        Return CType(Me.Invoke(userContext, "GetData"), ZaiKsInputResultData)
    End Function

    ''' <summary>
    ''' 入力データを設定します。
    ''' </summary>
    Public Sub SetData(userContext As UserContextData,
                       resultData As ZaiKsInputResultData)

        ' Invoke's return value is discarded, so this method reports nothing back to the caller
        ' beyond what Invoke itself raises.
        Me.Invoke(userContext, "SetData", resultData)
    End Sub

    ''' <summary>
    ''' 決算書の各項目の入力データの作成
    ''' </summary>
    Public Function ZaiKsInputDataCreate(userContext As UserContextData,
                                         ShoOutputKbn As Boolean,
                                     JimushoID As String,
                                     NaibuID As Integer,
                                     intDaiKomokuID As Integer,
                                     intShoKomokuID As Integer) As DataSet

        ' Arguments are forwarded by position: the Boolean flag, the string ID, then the three
        ' integers. The reply is cast to a plain DataSet rather than a typed data class, so
        ' callers look up its tables by name.
        Return CType(Me.Invoke(
                            userContext,
                            "ZaiKsInputDataCreate",
                            ShoOutputKbn,
                            JimushoID,
                            NaibuID,
                            intDaiKomokuID,
                            intShoKomokuID),
                     DataSet)
    End Function

    Public Function GetRiekikinShobunNameGenpon(userContext As UserContextData) As ZaiKessanshoRiekikinShobunNameGenponData
        ' Only the user context is sent. The reply is cast to the name data type.
        Return CType(Me.Invoke(
                    userContext,
                    "GetRiekikinShobunNameGenpon"),
                     ZaiKessanshoRiekikinShobunNameGenponData)
    End Function

    Public Function GetOutputStyleData(userContext As UserContextData) As ZaiOutputStyleData
        ' Returns output style data, the same type the statement-creation gateways pass to
        ' ProcGassan.
        Return CType(Me.Invoke(
                    userContext,
                    "GetOutputStyleData"),
                     ZaiOutputStyleData)
    End Function
End Class
