' Supplies the report-settings screen with its data through ZaiMsChohyoSetteiKusResultDac,
' creating a new instance per call and keeping no state. GetData returns a new result set, while
' GetInitialData fills one the caller already holds. The caller therefore needs a result object
' before asking for initial data.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.3.0")> Public Class ZaiMsChohyoSetteiKusBusinessLogic
    Inherits BusinessLogicBase

#Region "Publicメソッド"

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>結果データ</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsChohyoSetteiKusResultData

        Dim dac As New ZaiMsChohyoSetteiKusResultDac

        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' 初期データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resultData">結果データ</param>
    ''' <param name="chohyoID">帳票ID</param>
    ''' <remarks></remarks>
    Public Sub GetInitialData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsChohyoSetteiKusResultData, ByVal chohyoID As ArrayList)

        Dim dac As New ZaiMsChohyoSetteiKusResultDac

        ' chohyoID is an untyped ArrayList of report IDs passed through unchanged, and the results
        ' go into resultData in place.
        dac.SelectInitialData(userContext, resultData, chohyoID)

    End Sub

#End Region

End Class
