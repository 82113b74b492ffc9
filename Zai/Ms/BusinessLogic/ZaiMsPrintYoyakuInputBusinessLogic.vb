' Loads ZaiMsPrintYoyakuInputResultData through ZaiMsPrintYoyakuInputResultDac.SelectData and
' saves it through WriteData, using a new data access object for each call and adding no logic of
' its own.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsPrintYoyakuInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) _
    As ZaiMsPrintYoyakuInputResultData
        Dim dac As New ZaiMsPrintYoyakuInputResultDac
        Dim resultData As ZaiMsPrintYoyakuInputResultData
        resultData = dac.SelectData(userContext)
        Return resultData
    End Function


    ''' <summary>
    ''' Saving goes through WriteData, not UpdateData as in the other input classes, and the
    ''' caller's data set is passed on unchanged.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsPrintYoyakuInputResultData)
        Dim dac As New ZaiMsPrintYoyakuInputResultDac
        dac.WriteData(userContext, dataResult)
    End Sub

End Class
