' Loads and saves ZaiMsNenkanYosanInputResultData by handing the user context, plus the caller's
' data set when saving, to a new ZaiMsNenkanYosanInputResultDac; nothing is validated or changed
' here.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsNenkanYosanInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsNenkanYosanInputResultData
        Dim dac As New ZaiMsNenkanYosanInputResultDac
        Dim dataResult As ZaiMsNenkanYosanInputResultData
        dataResult = dac.SelectData(userContext)
        Return dataResult
    End Function

    ''' <summary>
    ''' Only the context and the data set are passed, so anything the write needs must already be
    ''' inside them.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsNenkanYosanInputResultData)
        Dim dac As New ZaiMsNenkanYosanInputResultDac
        dac.UpdateData(userContext, resultData)
    End Sub
End Class
