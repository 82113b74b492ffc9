' Reads ZaiKbnNameInfoData for the user context through ZaiMsNenkanYosanInyoResultDac and returns
' it unchanged; the class offers only this read and no save.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsNenkanYosanInyoBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
        Dim dac As New ZaiMsNenkanYosanInyoResultDac
        Dim dataResult As ZaiKbnNameInfoData
        dataResult = dac.SelectData(userContext)
        Return dataResult
    End Function
End Class
