' Loads and saves ZaiMsKanjoKamokuGenponInputResultData for a single KamokuTaikeiNaibuID, passing
' the context and that ID to a new ZaiMsKanjoKamokuGenponInputResultDac on each call.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsKanjoKamokuGenponInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) _
                                        As ZaiMsKanjoKamokuGenponInputResultData

        Dim resultData As ZaiMsKanjoKamokuGenponInputResultData
        Dim dac As New ZaiMsKanjoKamokuGenponInputResultDac
        resultData = dac.SelectData(userContext, kamokuTaikeiNaibuID)
        Return resultData

    End Function

    ''' <summary>
    ''' The ID travels separately from the data set, and both go to UpDateData. Use the same ID as
    ''' the GetData call that produced the data.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, _
                       ByVal resultData As ZaiMsKanjoKamokuGenponInputResultData, _
                       ByVal kamokuTaikeiNaibuID As Integer)
        Dim dac As New ZaiMsKanjoKamokuGenponInputResultDac
        dac.UpDateData(userContext, resultData, kamokuTaikeiNaibuID)
    End Sub


End Class
