' Returns ZaiShiwakeKakuteiTsukiData for the caller's JimushoID and Komonsaki.NaibuID. It creates
' a new data-access object and queries on every call, keeping no state.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersion("1.8.0")> _
Public Class ZaiFwShiwakeKakuteiTsukiLogic
    Inherits BusinessLogicBase

#Region " Constructor "

    Public Sub New()
        MyBase.New()
    End Sub

#End Region

#Region " Select "


    Public Function SelectShiwakeKakuteiTsukiData(ByVal UserContext As UserContextData) As ZaiShiwakeKakuteiTsukiData

        Dim Dac As New DataAccess.ZaiShiwakeKakuteiTsukiDac()

        ' UserContext.Komonsaki must be set, because NaibuID is read from it.
        Return Dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

#End Region

End Class
