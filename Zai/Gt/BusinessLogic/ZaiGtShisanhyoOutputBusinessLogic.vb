' Returns the statement output data by handing the caller's user context to a new data-access
' object's SelectData and passing its result back as is.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 財産貸借対照表・日常収支実績表ロジックです。
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiGtShisanhyoOutputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Zai.Gt.Data.ZaiGtShisanhyoOutputResultData
        Dim dac As New Gt.DataAccess.ZaiGtShisanhyoOutputResultDac
        Return dac.SelectData(userContext)
    End Function

End Class
