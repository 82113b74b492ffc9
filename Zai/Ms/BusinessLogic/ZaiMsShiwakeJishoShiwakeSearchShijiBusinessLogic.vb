' Loads the basic info and the kbn name info for the office ID and internal ID in the user
' context, each through its own data access object, and returns both in one result object. GetData
' does no filtering, checks or updates of its own.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.2.0")> _
Public Class ZaiMsShiwakeJishoShiwakeSearchShijiBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 指示者削除伝票検索データを取得する
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) _
    As ZaiMsShiwakeJishoShiwakeSearchShijiResultData

        '戻り値
        Dim resultData As New ZaiMsShiwakeJishoShiwakeSearchShijiResultData

        Dim basicInfoDac As New ZaiBasicInfoDac
        Dim kbnNameInfoDac As New ZaiKbnNameInfoDac

        resultData.BasicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        resultData.KbnNameInfoData = kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return resultData

    End Function

End Class
