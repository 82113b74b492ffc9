' Fetches two data sets through the gateway base's Invoke. Each call sends only the user context
' and an operation name identical to the method name, then casts the result.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKsChukiInputBusinessLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    ''' 中期:貸借対照表ルーチンゲットPonData
    ''' </summary>
    ''' <returns>ZaiKessanshoChukiDaiGenponData</returns>
    ''' <remarks>中期:貸借対照表ルーチンゲットPonData</remarks>
    Public Function GetZaiKessanshoChukiDaiGenponData(userContext As UserContextData) As ZaiKessanshoChukiDaiGenponData

        ' The cast throws InvalidCastException if Invoke returns an object of another type. A
        ' Nothing result is returned as Nothing.
        Dim data = CType(Me.Invoke(userContext, "GetZaiKessanshoChukiDaiGenponData"), ZaiKessanshoChukiDaiGenponData)
        Return data

    End Function

    ''' <summary>
    ''' 中期:資金収支計算書ルーチンゲットPonData
    ''' </summary>
    ''' <returns>ZaiKessanshoChukiShoGenponData</returns>
    ''' <remarks>中期:資金収支計算書ルーチンゲットPonData</remarks>
    Public Function GetZaiKessanshoChukiShoGenponData(userContext As UserContextData) As ZaiKessanshoChukiShoGenponData

        ' The only difference from the method above is the operation string and the target type,
        ' so a mistyped string would still compile.
        Dim data = CType(Me.Invoke(userContext, "GetZaiKessanshoChukiShoGenponData"), ZaiKessanshoChukiShoGenponData)
        Return data

    End Function

End Class
