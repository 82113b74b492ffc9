' Lenient conversions for loosely typed values. Each function turns Nothing or DBNull into a
' default. NInt and NBool reuse NDec, so numeric text is parsed the same way everywhere.
Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' Nothing・DBNull・変換できない値を既定値に置き換えて型変換する
    ''' </summary>
    Public Module NullReplace

        ''' <summary>文字列へ変換する（Nothing・DBNull は空文字、列挙値はその数値）</summary>
        Public Function NStr(ByVal value As Object) As String
            If IsNullValue(value) Then Return String.Empty
            ' Enum values are written as their number, so LogLevel.Warning gives "3" rather than
            ' its name.
            If TypeOf value Is System.Enum Then Return Convert.ToInt64(value).ToString()
            Return value.ToString()
        End Function

        ''' <summary>Decimal へ変換する（Nothing・DBNull・数値でない値は 0）</summary>
        Public Function NDec(ByVal value As Object) As Decimal
            If IsNullValue(value) Then Return 0D
            If TypeOf value Is Decimal Then Return DirectCast(value, Decimal)
            ' True maps to -1 and False to 0, matching the numeric value of True in Visual Basic.
            If TypeOf value Is Boolean Then Return If(DirectCast(value, Boolean), -1D, 0D)
            Dim result As Decimal
            If TypeOf value Is String Then
                ' Strings are parsed with NumberStyles.Any in the current culture, so currency
                ' signs, group separators and parentheses are accepted. "(5)" gives -5, and text
                ' that does not parse gives 0.
                If Decimal.TryParse(DirectCast(value, String).Trim(), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, result) Then Return result
                Return 0D
            End If
            Try
                Return Convert.ToDecimal(value)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return 0D
            End Try
        End Function

        ''' <summary>Integer へ変換する（Nothing・DBNull・数値でない値は 0、小数は銀行型丸め）</summary>
        Public Function NInt(ByVal value As Object) As Integer
            If IsNullValue(value) Then Return 0
            If TypeOf value Is Integer Then Return DirectCast(value, Integer)
            Try
                ' CInt rounds halves to even, so 2.5 gives 2 and 3.5 gives 4. A value beyond
                ' Integer range returns 0 instead of throwing.
                Return CInt(NDec(value))
            Catch ex As OverflowException
                Return 0
            End Try
        End Function

        ''' <summary>Boolean へ変換する（Nothing・DBNull・変換できない値は False）</summary>
        Public Function NBool(ByVal value As Object) As Boolean
            If IsNullValue(value) Then Return False
            If TypeOf value Is Boolean Then Return DirectCast(value, Boolean)
            If TypeOf value Is String Then
                Dim s As String = DirectCast(value, String).Trim()
                Dim b As Boolean
                If Boolean.TryParse(s, b) Then Return b
                ' Text other than "True" or "False" (in any case) is read as a number, so "1" is
                ' True, while "abc" and "0" are False.
                Return NDec(s) <> 0D
            End If
            Try
                Return Convert.ToBoolean(value)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException
                Return False
            End Try
        End Function

        Private Function IsNullValue(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

    End Module

End Namespace
