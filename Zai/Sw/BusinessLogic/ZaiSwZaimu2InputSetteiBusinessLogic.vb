' Passes input-setting result data between the caller and ZaiSwZaimu2InputSetteiResultDac. GetData
' returns SelectData's result for the user context, and SetData passes an edited result set to
' WriteData. Each call creates its own data-access object and no state is kept between calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' 借入金予定元本計算回数入力(残務機能)ロジック
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiSwZaimu2InputSetteiBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得ロジック
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>結果データオブジェクト</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwZaimu2InputSetteiResultData

#Region "変数定義"
        Dim dacResult As New ZaiSwZaimu2InputSetteiResultDac
#End Region

        ' The result is returned unchanged; any shaping of the data happens inside SelectData.
        Dim dataResult As ZaiSwZaimu2InputSetteiResultData =
            dacResult.SelectData(userContext)


        Return dataResult

    End Function

    ''' <summary>
    ''' データ更新
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="dataResult">結果データセット</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, _
                       ByVal dataResult As ZaiSwZaimu2InputSetteiResultData)

#Region "変数定義"
        Dim dacResult As New ZaiSwZaimu2InputSetteiResultDac
#End Region

        ' No connection or transaction is managed here, so how the write is grouped and committed
        ' is left to WriteData.
        dacResult.WriteData(userContext, dataResult)

    End Sub

End Class
