Partial Public Class ZaiFwTsukisuCalcLogicGW

    ''' <summary>
    ''' The months of the current year: GetTsukiInfo(userContext, 1) (KiKbn.Toki), for the callers
    ''' that pass no period (006 notes page).
    ''' </summary>
    Public Function GetTsukiInfo(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData
        Return Me.GetTsukiInfo(userContext, 1)
    End Function

End Class
