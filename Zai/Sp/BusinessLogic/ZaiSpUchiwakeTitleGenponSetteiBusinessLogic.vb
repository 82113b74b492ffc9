' Reads and writes the title settings keyed by kamokuTaikeiNaibuID and chohyoNumber, handing each
' call to a new ZaiSpUchiwakeTitleGenponSetteiResultDac.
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
''' 経常内訳タイトル現計用設定用のビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiSpUchiwakeTitleGenponSetteiBusinessLogic
  Inherits BusinessLogicBase

  ''' <summary>
  ''' データを取得する
  ''' </summary>
  ''' <param name="userContext">処理を行ったユーザのコンテキスト</param>
  ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
  ''' <param name="chohyoNumber">新報告書の拡張帳票番号</param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function GetData(ByVal userContext As UserContextData, _
                          ByVal kamokuTaikeiNaibuID As Integer, _
                          ByVal chohyoNumber As Integer) As ZaiSpUchiwakeTitleGenponSetteiResultData

    Dim dac As New ZaiSpUchiwakeTitleGenponSetteiResultDac
    ' The result comes straight from SelectData. This method applies no checks or filtering of its
    ' own to either key, and a new data-access object is made per call.
    Return dac.SelectData(userContext, kamokuTaikeiNaibuID, chohyoNumber)

  End Function

  ''' <summary>
  ''' データを設定する
  ''' </summary>
  ''' <param name="userContext">処理を行ったユーザのコンテキスト</param>
  ''' <param name="resultData">更新内容</param>
  ''' <remarks></remarks>
  Public Sub SetData(ByVal userContext As UserContextData, _
                     ByVal resultData As ZaiSpUchiwakeTitleGenponSetteiResultData)

    Dim dac As New ZaiSpUchiwakeTitleGenponSetteiResultDac
    ' resultData is passed to UpdateData unchanged, with no validation here. Whether the update
    ' runs as one transaction depends entirely on UpdateData.
    dac.UpdateData(userContext, resultData)

  End Sub

End Class
