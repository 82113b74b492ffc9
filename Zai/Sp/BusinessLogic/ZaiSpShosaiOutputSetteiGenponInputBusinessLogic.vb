' Loads the data for the original-settings input screen for one account-system internal ID. It
' delegates to a new ZaiSpShosaiOutputSetteiGenponInputResultDac and returns that result
' unchanged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 詳細設定-原本設定入力処理ビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpShosaiOutputSetteiGenponInputBusinessLogic
    Inherits BusinessLogicBase


    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As ZaiSpShosaiOutputSetteiGenponInputResultData
        Dim dac As New ZaiSpShosaiOutputSetteiGenponInputResultDac
        Return dac.SelectData(userContext, kamokuTaikeiNaibuID)

    End Function

End Class
