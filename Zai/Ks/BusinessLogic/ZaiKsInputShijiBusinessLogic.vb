' Reads basic info through ZaiBasicInfoDac for the current office and client and wraps it in a
' ZaiKsInputShijiResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 訂正を登録指示画面　ビジネスロジックコンポーネントの機能を提供する（ユーザーカスタマイズ可）モジュール
''' </summary>
Partial Public Class ZaiKsInputShijiBusinessLogic

   Public Function GetData(ByVal userContext As UserContextData) As ZaiKsInputShijiResultData
      Dim result As New ZaiKsInputShijiResultData()

      Dim zaiBasicInfoDac As New ZaiBasicInfoDac()
      ' Passes userContext.SubSystemVersion as the last argument instead of the 0 used elsewhere,
      ' and takes the result as a DataSet.
      Dim zaiBasicInfo As DataSet = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
      result.ZaiBasicInfo = zaiBasicInfo

      Return result
   End Function

End Class
