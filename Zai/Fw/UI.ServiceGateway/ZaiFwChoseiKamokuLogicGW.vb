' Gateway that reads ZaiCFChoseiKamokuData through Invoke using two separately named operations.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwChoseiKamokuLogicGW
    Inherits ServiceGatewayBase
    Public Function GetChoseiKamoku(
        ByVal userContext As UserContextData
    ) As ZaiCFChoseiKamokuData

        Return CType(Invoke(userContext, "GetChoseiKamoku"), ZaiCFChoseiKamokuData)
    End Function

    Public Function GetChoseiKamoku2(
        ByVal userContext As UserContextData
    ) As ZaiCFChoseiKamokuData

        ' Same argument and return type as GetChoseiKamoku. Only the unchecked operation name
        ' string differs.
        Return CType(Invoke(userContext, "GetChoseiKamoku2"), ZaiCFChoseiKamokuData)
    End Function

End Class
