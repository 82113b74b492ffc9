' Reads and writes the title settings for a report number, handing each call to a new
' ZaiSpUchiwakeTitleSetteiResultDac with no processing of its own.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' ユーザー設定内訳タイトル設定用のビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiSpUchiwakeTitleSetteiBusinessLogic
  Inherits BusinessLogicBase

  ''' <summary>
  ''' データを取得する
  ''' </summary>
  ''' <param name="userContext">処理を行ったユーザのコンテキスト</param>
  ''' <param name="chohyoNumber">新報告書の拡張帳票番号</param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function GetData(ByVal userContext As UserContextData, _
                          ByVal chohyoNumber As Integer) As ZaiSpUchiwakeTitleSetteiResultData

    Dim dac As New ZaiSpUchiwakeTitleSetteiResultDac
    ' Only chohyoNumber and the user context select the data, and this method does not check
    ' either value.
    Return dac.SelectData(userContext, chohyoNumber)

  End Function

  ''' <summary>
  ''' データを設定する
  ''' </summary>
  ''' <param name="userContext">処理を行ったユーザのコンテキスト</param>
  ''' <param name="resultData">更新内容</param>
  ''' <remarks></remarks>
  Public Sub SetData(ByVal userContext As UserContextData, _
                     ByVal resultData As ZaiSpUchiwakeTitleSetteiResultData)

    Dim dac As New ZaiSpUchiwakeTitleSetteiResultDac
    ' The whole resultData goes to UpdateData as given, so any validation or transaction handling
    ' lies in that call.
    dac.UpdateData(userContext, resultData)

  End Sub

End Class
