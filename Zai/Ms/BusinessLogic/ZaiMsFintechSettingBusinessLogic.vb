''' <summary>
''' Reads and updates the client's Fintech settings through a new ZaiFintechInfoDac on each call.
''' GetData selects by office ID and client internal ID and casts the result, and SetData writes the
''' given data back.
''' </summary>
Public Class ZaiMsFintechSettingBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase



    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw.Data.ZaiFintechInfoData

        Dim dac As New Zai.Fw.DataAccess.ZaiFintechInfoDac

        Return DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Zai.Fw.Data.ZaiFintechInfoData)

    End Function


    ''' <summary>
    ''' データ更新
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="data"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal data As Zai.Fw.Data.ZaiFintechInfoData)

        Dim dac As New Zai.Fw.DataAccess.ZaiFintechInfoDac

        ' userContext is not passed on; UpdateInfo receives only the data and fixed arguments.
        dac.UpdateInfo(data, Nothing, Nothing, 0, "")

    End Sub

End Class
