' Fetches ZaiMsKamokuSetteiResultData by passing the user context, chohyoKbn and chohyoID
' unchanged to ZaiMsKamokuSetteiResultDac.SelectData; the class offers no write counterpart.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

<ClassVersionAttribute("1.3.0")> _
Public Class ZaiMsKamokuSetteiBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal chohyoKbn As String, ByVal chohyoID As Integer) As _
    ZaiMsKamokuSetteiResultData

        Dim dac As New ZaiMsKamokuSetteiResultDac
        Dim dataResult As ZaiMsKamokuSetteiResultData
        ' Neither chohyoKbn nor chohyoID is checked here, so any filtering by them is left
        ' entirely to the data access object.
        dataResult = dac.SelectData(userContext, chohyoKbn, chohyoID)
        Return dataResult
    End Function

End Class
