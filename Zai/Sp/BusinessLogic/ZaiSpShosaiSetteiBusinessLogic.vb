' Backs the detail settings screen for one report row, chosen by report number, table class and
' row serial number. GetData reads through a new ZaiSpShosaiSetteiResultDac, and SetData writes
' the screen's result data back through another.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 詳細設定画面用ビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpShosaiSetteiBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal chohyoNumber As Integer, ByVal hyoKbn As Integer, ByVal gyoRenban As Integer) As ZaiSpShosaiSetteiResultData
        Dim dac As New ZaiSpShosaiSetteiResultDac
        Return dac.SelectData(userContext, chohyoNumber, hyoKbn, gyoRenban)

    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpShosaiSetteiResultData)
        Dim dac As New ZaiSpShosaiSetteiResultDac
        dac.UpdateData(userContext, resultData)
    End Sub

End Class
