' Fetches search pattern settings by passing the whole user context to
' ZaiKcShiwakeErrorSearchPatternSetteiDac.SelectData and returning its result unchanged.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKcShiwakeErrorSearchPatternSetteiBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "GetData"
    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As Data.ZaiKcShiwakeErrorSearchPatternSetteiResultData

        Dim dac As New DataAccess.ZaiKcShiwakeErrorSearchPatternSetteiDac
        ' No filtering or reshaping happens here, because the DAC decides what the context
        ' selects.
        Return dac.SelectData(userContext)

    End Function

#End Region


End Class
