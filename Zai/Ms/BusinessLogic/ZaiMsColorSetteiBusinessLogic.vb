' Loads and saves the color settings by delegating each call to a new ZaiMsColorSetteiResultDac.
' GetData returns the result set and SetData writes back the one passed in, with no state held
' between the two calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")> Public Class ZaiMsColorSetteiBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>結果セット</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsColorSetteiResultData

        Dim dac As New ZaiMsColorSetteiResultDac

        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' データ更新
    ''' </summary>
    ''' <param name="dataResult">結果セット</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsColorSetteiResultData)

        Dim dac As New ZaiMsColorSetteiResultDac

        ' The user context is handed to the write together with the result set, just as it is for
        ' the read.
        dac.WriteData(userContext, dataResult)

    End Sub

End Class
