' Loads and saves the detail-field settings of the detail settings screen. GetData and SetData
' each create a new ZaiSpShosaiOutputSetteiInputResultDac and pass the user context, plus the
' result data when saving, straight through.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 詳細設定-明細フィールド設定処理ビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpShosaiOutputSetteiInputBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiSpShosaiOutputSetteiInputResultData
        Dim dac As New ZaiSpShosaiOutputSetteiInputResultDac
        Return dac.SelectData(userContext)

    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpShosaiOutputSetteiInputResultData)
        Dim dac As New ZaiSpShosaiOutputSetteiInputResultDac
        dac.UpdateData(userContext, resultData)

    End Sub


End Class
