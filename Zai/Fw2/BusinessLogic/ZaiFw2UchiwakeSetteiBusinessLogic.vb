' Reads and writes ZaiFw2UchiwakeSetteiResultData for a user context by passing each call straight
' to a new ZaiFw2UchiwakeSetteiResultDac, keeping no state between calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<ClassVersionAttribute("1.3.0")>
Public Class ZaiFw2UchiwakeSetteiBusinessLogic
    Inherits BusinessLogicBase

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Returns whatever SelectData yields, unchecked and unchanged.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiFw2UchiwakeSetteiResultData
        Dim dac As ZaiFw2UchiwakeSetteiResultDac = New ZaiFw2UchiwakeSetteiResultDac
        Return dac.SelectData(userContext)
    End Function

    ''' <summary>
    ''' Passes resultData unchanged to DeleteInsertData; this call builds its own dac, so it shares
    ''' nothing with GetData.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiFw2UchiwakeSetteiResultData)
        Dim dac As ZaiFw2UchiwakeSetteiResultDac = New ZaiFw2UchiwakeSetteiResultDac
        dac.DeleteInsertData(userContext, resultData)
    End Sub

End Class
