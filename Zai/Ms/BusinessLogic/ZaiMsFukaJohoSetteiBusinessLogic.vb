' Serves the additional-information settings screen through ZaiMsFukaJohoSetteiResultDac, using a
' new instance for every call and keeping no state on the class. GetData returns the stored
' settings, SetData hands the result set to DeleteInsertData, and CreateData passes it to the data
' access's CreateData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

'******************************************************************************************************************************
'  更新履歴　　20150617
'******************************************************************************************************************************
<ClassVersion("1.3.0")> Public Class ZaiMsFukaJohoSetteiBusinessLogic
    Inherits BusinessLogicBase

#Region "Publicメソッド"

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>結果データ</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsFukaJohoSetteiResultData

        Dim dac As New ZaiMsFukaJohoSetteiResultDac

        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' データ更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resultData">結果データ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsFukaJohoSetteiResultData, ByVal updateBasicInfo As Boolean, ByVal updateFukaInfo As Boolean)

        Dim dac As New ZaiMsFukaJohoSetteiResultDac

        ' The two update flags are forwarded unchanged, and this layer neither checks them nor
        ' rejects the case where both are False.
        dac.DeleteInsertData(userContext, resultData, updateBasicInfo, updateFukaInfo)

    End Sub

    Public Sub CreateData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsFukaJohoSetteiResultData)

        Dim dac As New ZaiMsFukaJohoSetteiResultDac

        ' Unlike SetData, this call passes no flags, so the choice of what to create rests
        ' entirely with the data-access call.
        dac.CreateData(userContext, resultData)

    End Sub

#End Region

End Class
