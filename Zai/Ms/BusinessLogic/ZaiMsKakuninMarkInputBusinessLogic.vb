' Passes the user context straight to ZaiMsKakuninMarkInputResultDac to load and to save one
' result data set, with no checks or changes of its own.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsKakuninMarkInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsKakuninMarkInputResultData
        Dim dac As New ZaiMsKakuninMarkInputResultDac
        Dim dataResult As ZaiMsKakuninMarkInputResultData
        dataResult = dac.SelectData(userContext)
        Return dataResult
    End Function

    ''' <summary>
    ''' A new data access object is made for each call, so GetData and SetData share no state, and
    ''' the caller supplies whatever data set is written.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsKakuninMarkInputResultData)
        Dim dac As New ZaiMsKakuninMarkInputResultDac
        dac.UpdateData(userContext, resultData)
    End Sub
End Class
