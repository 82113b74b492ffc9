' Returns the calculation-document output data for the given user context by handing it straight
' to ZaiKsOutputResultDac.SelectData, with no processing of its own.
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess
#End Region

''' --------------------------------------------------
''' <summary>
''' 計算書類出力用のデータを取得するロジッククラス
''' </summary>
''' <remarks>
''' </remarks>
''' --------------------------------------------------
<ClassVersionAttribute("1.8.60")> _
Public Class ZaiKsOutputBusinessLogic
Inherits BusinessLogicBase

''' --------------------------------------------------
''' <summary>
''' データを取得します。
''' </summary>
''' <param name="userContext">ユーザコンテキスト</param>
''' <returns>データセット</returns>
''' <remarks>
''' 計算書類に設定されたデータを取得します。
''' </remarks>
''' --------------------------------------------------
    Public Function GetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiKsOutputResultData
' A new data access object is created on each call and nothing is cached, so every call reaches
' SelectData. The result goes back to the caller unchanged.
Dim ds As ZaiKsOutputResultDac = New ZaiKsOutputResultDac
Return ds.SelectData(userContext)
End Function

End Class
