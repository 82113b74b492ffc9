' Drives project cost calculation from the client: setting the calculation category, reading the
' category and start date, running the calculation, and two checks whose results come back as
' datasets. Each method sends only the user context and an operation name through the inherited
' Invoke, with no extra arguments.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.7.1")> _
Public Class ZaiFwPjGenkaCalcLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " SetProjectCalcKbn : PJ原価計算区分をセットする "

  ''' <summary>
  ''' PJ原価計算区分をセットする
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  Public Sub SetProjectCalcKbn(ByVal userContext As UserContextData)
    ' The reply is discarded, so only an exception from Invoke tells the caller that the call
    ' failed.
    MyBase.Invoke(userContext, "SetProjectCalcKbn")
  End Sub

#End Region

#Region " GetProjectCalcInfo : PJ原価計算区分、PJ原価計算起算日を取得する "

  ''' <summary>
  ''' PJ原価計算区分、PJ原価計算起算日を取得する
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>PJ原価計算区分、PJ原価計算起算日DS</returns>
  Public Function GetProjectCalcInfo(ByVal userContext As UserContextData) As ZaiFwPjGenkaCalcInfoData
    ' Expects ZaiFwPjGenkaCalcInfoData, and any other reply type throws InvalidCastException.
    Return DirectCast(MyBase.Invoke(userContext, "GetProjectCalcInfo"), ZaiFwPjGenkaCalcInfoData)
  End Function

#End Region

#Region " ProjectGenkaCalc : PJ原価計算区分までのデータを計算する "

  Public Sub ProjectGenkaCalc(ByVal userContext As UserContextData)
    ' Returns nothing to the caller, so any result of the calculation must be read back through a
    ' separate call.
    Me.Invoke(userContext, "ProjectGenkaCalc")
  End Sub

#End Region


#Region " CheckHaifugakuSagaku : 配賦額差額チェック "

  Public Function CheckHaifugakuSagaku(ByVal userContext As UserContextData) As ZaiFwPjCheckHaifugakuSagakuData
    ' Each check returns its own dataset type, so the results of CheckHaifugakuSagaku and
    ' CheckKansetsuhi cannot be swapped.
    Return DirectCast(Me.Invoke(userContext, "CheckHaifugakuSagaku"), ZaiFwPjCheckHaifugakuSagakuData)
  End Function

#End Region

#Region " CheckKansetsuhi : 間接費計算チェック "

  Public Function CheckKansetsuhi(ByVal userContext As UserContextData) As CZaiCheckKansetsuhiData
    Return DirectCast(Me.Invoke(userContext, "CheckKansetsuhi"), CZaiCheckKansetsuhiData)
  End Function

#End Region

End Class
