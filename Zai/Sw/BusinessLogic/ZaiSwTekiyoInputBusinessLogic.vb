' Passes 摘要 input data between the caller and ZaiSwTekiyoInputResultDac. GetData returns what
' SelectData reads for the given user context, and SetData hands an edited result set back to
' WriteData. Neither method keeps state between calls, and each creates its own data-access
' object.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' 摘要登録業務ロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSwTekiyoInputBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得ロジック
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>摘要補助データオブジェクト</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwTekiyoInputResultData

#Region "変数定義"
        Dim dacResult = New ZaiSwTekiyoInputResultDac
#End Region
        ' No filtering or conversion happens here; the caller receives exactly the object
        ' SelectData builds from userContext.
        Dim dataResult = dacResult.SelectData(userContext)
        Return dataResult

    End Function

    ''' <summary>
    ''' データ更新
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="dataResult">摘要補助データセット</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, _
                       ByVal dataResult As ZaiSwTekiyoInputResultData)

#Region "変数定義"
        Dim dacResult = New ZaiSwTekiyoInputResultDac
#End Region

        ' No connection or transaction is opened in this method, so how the write is grouped and
        ' committed is left to WriteData.
        dacResult.WriteData(userContext, dataResult)
    End Sub

End Class
