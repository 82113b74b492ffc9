' Decimal rounding helpers for amounts, all built on one scaling step: multiply by a power of ten
' from Pow10, cut or round to a whole number, then divide back. This is why negative digits round
' to tens, hundreds and so on. The class also carries Abs, Max, Min, Truncate, Cos and Sin as
' pass-throughs to System.Math, for code that imports this namespace.
Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' 金額計算用の端数処理。
    ''' Framework.Library を Imports したファイルでは System.Math より優先されるため、
    ''' そこで使われる System.Math のメンバー（Abs・Max・Min など）も同じ動作で持つ。
    ''' </summary>
    Public NotInheritable Class Math

        Public Sub New()
        End Sub

        ''' <summary>円周率</summary>
        Public Const PI As Double = System.Math.PI

        ''' <summary>指定の小数桁で切り捨てる（0 に近づける）</summary>
        ''' <param name="value">値</param>
        ''' <param name="digits">残す小数桁数</param>
        Public Shared Function RoundDown(ByVal value As Decimal, Optional ByVal digits As Integer = 0) As Decimal
            Dim scale As Decimal = Pow10(digits)
            ' Truncate moves toward zero: 1.239 with 2 digits goes 123.9, then 123, then 1.23, and
            ' -1.239 gives -1.23. With -2 digits, 1234 goes 12.34, then 12, then 1200.
            Return Decimal.Truncate(value * scale) / scale
        End Function

        ''' <summary>小数点以下を指定桁で切り捨てる（0 に近づける）</summary>
        Public Shared Function RoundDownAfterPoint(ByVal value As Decimal, ByVal digits As Integer) As Decimal
            Return RoundDown(value, digits)
        End Function

        ''' <summary>指定の小数桁で切り上げる（0 から遠ざける）</summary>
        Public Shared Function RoundUp(ByVal value As Decimal, Optional ByVal digits As Integer = 0) As Decimal
            Dim scale As Decimal = Pow10(digits)
            Dim scaled As Decimal = value * scale
            Dim t As Decimal = Decimal.Truncate(scaled)
            ' Any leftover fraction moves the value one unit away from zero by its sign. So 1.231
            ' goes 123.1, then 123, then 124, giving 1.24, and -1.231 gives -1.24; exact values
            ' stay unchanged.
            If t <> scaled Then t += System.Math.Sign(scaled)
            Return t / scale
        End Function

        ''' <summary>指定の小数桁で四捨五入する</summary>
        Public Shared Function ToHalfAjust(ByVal value As Decimal, Optional ByVal digits As Integer = 0) As Decimal
            ' Halves go away from zero, so 2.5 gives 3 and -2.5 gives -3. System.Math.Round on
            ' Decimal accepts only 0 to 28 digits, so larger counts throw.
            If digits >= 0 Then Return System.Math.Round(value, digits, MidpointRounding.AwayFromZero)
            Dim scale As Decimal = Pow10(digits)
            ' Negative digits are handled by scaling instead: 1250 with -2 gives 12.5, which
            ' rounds to 13 and returns as 1300.
            Return System.Math.Round(value * scale, 0, MidpointRounding.AwayFromZero) / scale
        End Function

        ''' <summary>掛け算の結果を指定の小数桁で四捨五入する</summary>
        Public Shared Function Multiply(ByVal value1 As Decimal, ByVal value2 As Decimal, ByVal digits As Integer) As Decimal
            ' The product keeps full Decimal precision and is rounded once: 0.333 times 3.5 is
            ' 1.1655, which gives 1.17 at 2 digits.
            Return ToHalfAjust(value1 * value2, digits)
        End Function

        ''' <summary>割り算の結果を指定の小数桁で四捨五入する</summary>
        Public Shared Function Divide(ByVal value1 As Decimal, ByVal value2 As Decimal, ByVal digits As Integer) As Decimal
            ' A zero divisor throws DivideByZeroException before rounding. Otherwise the quotient
            ' is rounded once, so 10 / 3 at 2 digits gives 3.33.
            Return ToHalfAjust(value1 / value2, digits)
        End Function

        ''' <summary>絶対値（System.Math.Abs と同じ）</summary>
        Public Shared Function Abs(ByVal value As Decimal) As Decimal
            Return System.Math.Abs(value)
        End Function
        Public Shared Function Abs(ByVal value As Double) As Double
            Return System.Math.Abs(value)
        End Function
        ''' <summary>
        ''' As in System.Math, Integer.MinValue has no positive counterpart and throws
        ''' OverflowException.
        ''' </summary>
        Public Shared Function Abs(ByVal value As Integer) As Integer
            Return System.Math.Abs(value)
        End Function
        Public Shared Function Abs(ByVal value As Long) As Long
            Return System.Math.Abs(value)
        End Function

        ''' <summary>大きい方（System.Math.Max と同じ）</summary>
        Public Shared Function Max(ByVal value1 As Integer, ByVal value2 As Integer) As Integer
            Return System.Math.Max(value1, value2)
        End Function
        Public Shared Function Max(ByVal value1 As Long, ByVal value2 As Long) As Long
            Return System.Math.Max(value1, value2)
        End Function
        Public Shared Function Max(ByVal value1 As Decimal, ByVal value2 As Decimal) As Decimal
            Return System.Math.Max(value1, value2)
        End Function
        Public Shared Function Max(ByVal value1 As Double, ByVal value2 As Double) As Double
            Return System.Math.Max(value1, value2)
        End Function

        ''' <summary>小さい方（System.Math.Min と同じ）</summary>
        Public Shared Function Min(ByVal value1 As Integer, ByVal value2 As Integer) As Integer
            Return System.Math.Min(value1, value2)
        End Function
        Public Shared Function Min(ByVal value1 As Long, ByVal value2 As Long) As Long
            Return System.Math.Min(value1, value2)
        End Function
        Public Shared Function Min(ByVal value1 As Decimal, ByVal value2 As Decimal) As Decimal
            Return System.Math.Min(value1, value2)
        End Function
        Public Shared Function Min(ByVal value1 As Double, ByVal value2 As Double) As Double
            Return System.Math.Min(value1, value2)
        End Function

        ''' <summary>整数部（System.Math.Truncate と同じ）</summary>
        Public Shared Function Truncate(ByVal value As Decimal) As Decimal
            Return System.Math.Truncate(value)
        End Function
        Public Shared Function Truncate(ByVal value As Double) As Double
            Return System.Math.Truncate(value)
        End Function

        ''' <summary>余弦（System.Math.Cos と同じ）</summary>
        Public Shared Function Cos(ByVal value As Double) As Double
            Return System.Math.Cos(value)
        End Function

        ''' <summary>正弦（System.Math.Sin と同じ）</summary>
        Public Shared Function Sin(ByVal value As Double) As Double
            Return System.Math.Sin(value)
        End Function

        ''' <summary>10 の digits 乗（digits が負なら 1/10^-digits）</summary>
        Private Shared Function Pow10(ByVal digits As Integer) As Decimal
            ' Multiplies by 10 once for each unit of the absolute count, then inverts for negative
            ' counts: 2 gives 100, -2 gives 0.01, and 0 gives 1.
            Dim result As Decimal = 1D
            For i As Integer = 1 To System.Math.Abs(digits)
                result *= 10D
            Next
            Return If(digits >= 0, result, 1D / result)
        End Function

    End Class

End Namespace
