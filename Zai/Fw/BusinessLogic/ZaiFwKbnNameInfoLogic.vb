' Reads category name (区分名称) data through one Dac class in two ways: the full set for the
' context's office and client, or the rows for one kbnNameID. Both methods return the Dac result
' unchanged, with no empty check.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 区分名称情報のビジネスロジッククラスです
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwKbnNameInfoLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 区分名称情報データを取得します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKbnNameData(ByVal userContext As Framework.Data.UserContextData) As ZaiKbnNameInfoData
        Dim dac As New ZaiKbnNameInfoDac
        Dim data As ZaiKbnNameInfoData
        data = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return data
    End Function

    ''' <summary>
    ''' 区分名称情報データを取得します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKbnNameDataByKbnNameID(ByVal userContext As Framework.Data.UserContextData, ByVal kbnNameID As Integer) As ZaiKbnNameInfoData
        Dim dac As New ZaiKbnNameInfoDac
        Dim data As ZaiKbnNameInfoData
        ' This lookup passes only the office ID and kbnNameID; the client NaibuID from the context
        ' is not used.
        data = dac.SelectInfoFwKbnNameID(userContext.JimushoID, kbnNameID, Nothing, Nothing, 0)
        Return data

    End Function

End Class
