' Gets a result object by passing the caller's user context to a data access class and returning
' what its SelectData call gives back, unchanged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")> Public Class ZaiMsHojoIkkatsuInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsHojoIkkatsuInputResultData

        ' Read-only: this class offers no save method.
        Dim dac As New DataAccess.ZaiMsHojoIkkatsuInputResultDac

        Return dac.SelectData(userContext)

    End Function

End Class
