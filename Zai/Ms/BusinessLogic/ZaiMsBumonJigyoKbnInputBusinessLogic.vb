' Reads and writes department business-category input data by delegating each call to a new
' ZaiMsBumonJigyoKbnInputResultDac. Nothing is cached between GetData and SetData, so SetData
' writes whatever result data the caller passes in.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")> Public Class ZaiMsBumonJigyoKbnInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsBumonJigyoKbnInputResultData

        Dim dac As New ZaiMsBumonJigyoKbnInputResultDac

        Return dac.SelectData(userContext)

    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsBumonJigyoKbnInputResultData)

        Dim dac As New ZaiMsBumonJigyoKbnInputResultDac

        dac.WriteData(userContext, dataResult)

    End Sub

End Class
