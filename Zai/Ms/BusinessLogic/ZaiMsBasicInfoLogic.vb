' Fetches the company-wide department headcount summary. The office ID and client internal ID from
' the user context go to the department headcount and area data access, and the returned dataset
' is cast to the typed summary data and handed back unchanged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")> _
Public Class ZaiMsBasicInfoLogic
    Inherits BusinessLogicBase

    ''' <summary>
    '''　部門人員データ取得(全社集計)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function BumonTorokuNinzuInyo(ByVal userContext As UserContextData) As CZaiZenshaNinzuShukeiData


        Dim bumonNinzuMensekiDac As New ZaiMsBumonNinzuMensekiDac
        Dim zaiMsCZaiZenshaNinzuShukeiData As CZaiZenshaNinzuShukeiData = DirectCast(bumonNinzuMensekiDac.SelectInfoMsShukei(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CZaiZenshaNinzuShukeiData)

        bumonNinzuMensekiDac = Nothing

        Return zaiMsCZaiZenshaNinzuShukeiData

    End Function
End Class
