' Loads the data set for the error list: GetData queries ZaiKcShohizeiErrorListResultDac with the
' user context and wraps the result as the ZaiKbnNameInfo of a new
' ZaiKcShohizeiErrorListResultData.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Kc.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.0.1")> _
Public Class ZaiKcShohizeiErrorListBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " メソッド "

    ''' ------------------------------------------------------------------------------
    ''' <summary> 
    ''' 消費税エラーリスト用データ取得。
    ''' </summary> 
    ''' <param name="userContext">ユーザーコンテキスト</param> 
    ''' <returns>消費税エラーリスト用データ</returns>
    ''' <remarks></remarks>
    ''' ------------------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData) As ZaiKcShohizeiErrorListResultData

        Dim Dac As New ZaiKcShohizeiErrorListResultDac
        Dim ds As DataSet

        ds = Dac.SelectData(userContext, Nothing, Nothing, 0)

        Dim retData As New ZaiKcShohizeiErrorListResultData
        ' CType throws InvalidCastException if the returned data set is not a ZaiKbnNameInfoData,
        ' while a Nothing result is stored as Nothing.
        retData.ZaiKbnNameInfo = CType(ds, ZaiKbnNameInfoData)

        Return retData

    End Function

#End Region

End Class
