Imports System.Reflection
Imports Jalnorex.Ixvorio.Zai.Sh.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' Consumption tax rules (028) that the classes keep private and reach only from whole report runs:
    ''' the transitional reduction factor of a tax breakdown item (ZaiShShohizeiCalcLogic.GetKeikasochiWariai)
    ''' and the small-business deemed rate over two business categories (ZaiShJigyokubunbetsuOutputCreateLogic.KesanCalcB).
    ''' </summary>
    Public Class ShohizeiCalcRuleTests

        Private Shared Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object()) As Object
            Dim method As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic)
            Return method.Invoke(target, args)
        End Function

        <Theory>
        <InlineData(8, "0.8")>
        <InlineData(11, "0.5")>
        <InlineData(12, "0.7")>
        <InlineData(15, "0.3")>
        <InlineData(7, "1")>
        <InlineData(16, "1")>
        Public Sub TransitionalFactorFollowsTheItem(ByVal shohizeiUchiwakeID As Integer, ByVal wariai As String)
            Assert.Equal(Decimal.Parse(wariai, Globalization.CultureInfo.InvariantCulture),
                         CallPrivate(New ZaiShShohizeiCalcLogic(), "GetKeikasochiWariai", shohizeiUchiwakeID))
        End Sub

        ''' <summary>
        ''' Tax 333 of 1,000 in category 1 (90%) and the rest in category 2 (80%): 299 + 533 (each part cut),
        ''' so 999 x 832 / 1,000 = 831.168, cut to 831.
        ''' </summary>
        <Fact>
        Public Sub DeemedAmountCutsEachPartAndTheResult()
            Assert.Equal(831D, CallPrivate(New ZaiShJigyokubunbetsuOutputCreateLogic(), "KesanCalcB", 1, 2, 333D, 1000D, 999D))
        End Sub

    End Class

End Namespace
