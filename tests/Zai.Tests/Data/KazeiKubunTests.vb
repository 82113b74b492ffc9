Imports Jalnorex.Ixvorio.Zai.Sh.Data

Namespace Data

    ''' <summary>
    ''' ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei / IsIppanKazei (016 Zai_Sh_Const.vb): "1" is the
    ''' simplified taxation, "0" and "2" the general one, anything else neither.
    ''' </summary>
    Public Class KazeiKubunTests

        <Theory>
        <InlineData("0", False, True)>
        <InlineData("1", True, False)>
        <InlineData("2", False, True)>
        <InlineData(Nothing, False, False)>
        Public Sub TaxClassDecidesSimplifiedOrGeneral(ByVal kbn As String, ByVal kani As Boolean, ByVal ippan As Boolean)
            Assert.Equal(kani, ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(kbn))
            Assert.Equal(ippan, ZaiShConst.KomonsakiKazeiKubun.IsIppanKazei(kbn))
        End Sub

    End Class

End Namespace
