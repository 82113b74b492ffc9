' Fetches tax-rate data for the office and client in the user context through a single
' ZaiZeiritsuDac call and returns it unchanged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 税率 処理クラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiFwZeiritsuLogic
    Inherits BusinessLogicBase

#Region "Medthos"

    ''' <summary>
    '''  税率 「税率データ」を取得します
    ''' </summary>
    ''' <returns>税率データ</returns>
    ''' <remarks></remarks>
    Public Function GetZeiritsuData(ByVal UserContext As UserContextData) As ZaiZeiritsuData

        Dim Dac As New ZaiZeiritsuDac
        Dim Data As ZaiZeiritsuData

        Dim JimushoID As String = UserContext.JimushoID
        Dim NaibuID As Integer = UserContext.Komonsaki.NaibuID

        ' The lookup is keyed by office ID and client internal ID only, with Nothing for the DAC's
        ' three trailing arguments.
        Data = Dac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, Nothing)

        Return Data

    End Function

#End Region


#Region "History"

#End Region
End Class
