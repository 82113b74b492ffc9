' Reads and saves the original (原本) settings of the detail settings screen for one report row. The
' row is identified by account-system ID, report number, table class and row serial number. Both
' methods delegate to a fresh ZaiSpShosaiGenponSetteiResultDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 詳細設定-原本設定処理ビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpShosaiGenponSetteiBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer, ByVal hyoKbn As Integer, ByVal gyoRenban As Integer) As ZaiSpShosaiGenponSetteiResultData
        Dim dac As New ZaiSpShosaiGenponSetteiResultDac
        Return dac.SelectData(userContext, kamokuTaikeiNaibuID, chohyoNumber, hyoKbn, gyoRenban)

    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpShosaiGenponSetteiResultData)
        Dim dac As New ZaiSpShosaiGenponSetteiResultDac
        ' The whole result object is handed to UpdateData, and nothing is returned.
        dac.UpdateData(userContext, resultData)
    End Sub

End Class
