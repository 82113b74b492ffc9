Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' Decimal の桁あふれ処理
    ''' </summary>
    Public NotInheritable Class DecimalUtil

        Public Sub New()
        End Sub

        ''' <summary>既定の上限（13 桁）</summary>
        Private Const DefaultMax As Decimal = 9999999999999D

        ''' <summary>
        ''' 上限・下限の桁に収まらない値の上位桁を切り落とす。
        ''' 例: 上限 99999 で 123456 は 23456、-123456 は -23456。
        ''' </summary>
        ''' <param name="value">値</param>
        ''' <param name="maxValue">上限（9 の並び）</param>
        ''' <param name="minValue">下限（-9 の並び）</param>
        Public Shared Function CutDecimal(ByVal value As Decimal, Optional ByVal maxValue As Decimal = DefaultMax, Optional ByVal minValue As Decimal = -DefaultMax) As Decimal
            If value > maxValue Then Return value Mod (maxValue + 1D)
            If value < minValue Then Return value Mod (minValue - 1D)
            Return value
        End Function

    End Class

End Namespace
