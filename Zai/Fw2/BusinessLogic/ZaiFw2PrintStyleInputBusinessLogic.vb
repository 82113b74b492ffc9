' Reads and saves print style settings for one screen through ZaiFw2PrintStyleInputResultDac.
' GetData returns whatever SelectData yields, and SetData hands the whole dataset to
' DeleteInsertData. Each call creates its own data-access object, so a read and a later save share
' nothing.
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' [d2]印刷スタイル入力Business
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiFw2PrintStyleInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' [d2]で表示するデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <returns>印刷スタイルのデータ</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiFw2PrintStyleInputResultData
        Dim dac As ZaiFw2PrintStyleInputResultDac = New ZaiFw2PrintStyleInputResultDac()
        Return dac.SelectData(userContext)
    End Function

    ''' <summary>
    ''' [d2]の更新ボタンから保存されるデータをDBに保存する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="resultData">保存するデータ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiFw2PrintStyleInputResultData)
        Dim dac As ZaiFw2PrintStyleInputResultDac = New ZaiFw2PrintStyleInputResultDac()
        ' Saving goes through DeleteInsertData rather than an update call, with all of resultData
        ' passed in a single call.
        dac.DeleteInsertData(userContext, resultData)
    End Sub

End Class
