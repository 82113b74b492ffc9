Namespace Global.Jalnorex.Ixvorio.Zai.Fw

    ''' <summary>
    ''' Period codes the Bm output logic passes to the month and balance logic.
    ''' </summary>
    Public Class ZaiFwEnum

        ''' <summary>
        ''' The kikbn of ZaiFwTsukisuCalcLogic.GetTsukiInfo.
        ''' </summary>
        Public Enum TsukiKbn As Integer
            ''' <summary>当期 (the current fiscal year)</summary>
            Ki = 1
        End Enum

        ''' <summary>
        ''' The kiKbn of ZaiFw2ZandakaLogic.GetGokeiBumonZandakaInfo (1 当期, 2 前期, as the
        ''' three-term comparison passes them).
        ''' </summary>
        Public Enum ZandakaTyoseiKbn As Integer
            Toki = 1
            ZenKi = 2
        End Enum

        ''' <summary>
        ''' TanitsuFukugoKbn of C_ZaiFurikaeInfo: 0 a single-entry line, 1 a line of a compound slip.
        ''' </summary>
        Public Enum TanitsuFukugo As Integer
            Tanitsu = 0
            TanitsuOmote = 1
        End Enum

    End Class

    ''' <summary>
    ''' Framework constants.
    ''' </summary>
    Public Class Const_Fw

        ''' <summary>
        ''' The kikbn of ZaiFwTsukisuCalcLogic.GetTsukiInfoDBLess.
        ''' </summary>
        Public Enum KikanKbn As Integer
            ''' <summary>The months of the current fiscal year.</summary>
            Month = 1
        End Enum

    End Class

End Namespace
