' Helper functions that turn report codes and values into display text or amounts: the unit name,
' the minus-display flag, first-year wording, amounts in thousands of yen, prior-period labels and
' space removal. Each method works only from its argument and reads no instance state.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiKbReportCommonUtil

    Public Sub New()

    End Sub

    ''' <summary>
    ''' 単位名を返します
    ''' </summary>
    ''' <param name="tanniKbn">単位区分</param>
    ''' <returns>単位名</returns>
    Public Function GetYenTanni(ByVal tanniKbn As String) As String
        ' Codes other than "0" and "1" return an empty string.
        Dim rtnStr As String = String.Empty

        Select Case tanniKbn

            Case "0"
                rtnStr = "円"

            Case "1"
                rtnStr = "千円"

        End Select

        Return rtnStr
    End Function

    ''' <summary>
    ''' マイナス表示区分を返します
    ''' </summary>
    ''' <param name="shosaiFugoKbn">詳細符号区分</param>
    ''' <returns>マイナス表示区分</returns>
    ''' <remarks>マイナス表示区分...True:マイナス表示</remarks>
    Public Function GetMinusReplacement(ByVal shosaiFugoKbn As String) As Boolean
        ' Only "1" returns True; "0", Nothing and every other code return False.
        Dim rtnBln As Boolean = False

        Select Case shosaiFugoKbn

            Case "0"
                rtnBln = False

            Case "1"
                rtnBln = True
        End Select

        Return rtnBln
    End Function

    ''' <summary>
    ''' 年数を元年に変換します
    ''' </summary>
    ''' <param name="year">年数</param>
    ''' <returns>元年に変換された年数</returns>
    Public Function ConvertGannen(ByVal year As Integer) As String
        Dim rtnStr As String = String.Empty

        ' For example, 1 returns "元" and 5 returns NullReplace.NStr(5).
        If year = 1 Then
            rtnStr = "元"
        Else
            rtnStr = NullReplace.NStr(year)
        End If

        Return rtnStr
    End Function

    ''' <summary>
    ''' 単位区分が千円の場合、金額を千円単位の値に変換します
    ''' </summary>
    ''' <param name="value">金額</param>
    ''' <param name="tanniKbn">単位区分</param>
    ''' <returns>Valueが千円単位に変換されたもの</returns>
    Public Function ConvertTanniKingaku(ByVal value As Decimal, ByVal tanniKbn As String) As Decimal
        Dim rtnDec As Decimal = value

        ' tanniKbn must not be Nothing, because Equals is called on it. For example, 1,234,567
        ' with "1" becomes 1234.567 and is rounded down to 0 decimals; any other code returns the
        ' value unchanged.
        If tanniKbn.Equals("1") Then
            rtnDec = Math.RoundDown(value / 1000, 0)
        End If
        Return rtnDec
    End Function

    ''' <summary>
    ''' 前期比較区分により期及び対比年月を返します
    ''' </summary>
    ''' <param name="value">前期比較区分</param>
    ''' <returns>期及び対比年月</returns>
    Public Function ConvertDateZenki(ByVal value As String) As String
        ' Any value other than "0" or "1" returns an empty string.
        Dim rtnStr As String = String.Empty

        '前期比較区分 = "0"のとき「前期期末」
        '前期比較区分 = "1"のとき「前期同月」

        Select Case value


            Case "0" '期末
                rtnStr = "前期期末"

            Case "1" '同月
                rtnStr = "前期同月"

        End Select

        Return rtnStr
    End Function

    ''' <summary>
    ''' 前前期比較区分により期及び対比年月を返します
    ''' </summary>
    ''' <param name="value">前前期比較区分</param>
    ''' <returns>期及び対比年月</returns>
    Public Function ConvertDateZenzenki(ByVal value As String) As String
        ' Any value other than "0" or "1" returns an empty string.
        Dim rtnStr As String = String.Empty

        '前前期比較区分 = "0"のとき「前々期期末」
        '前前期比較区分 = "1"のとき「前々期同月」

        Select Case value

            Case "0" '期末
                rtnStr = "前々期期末"

            Case "1" '同月
                rtnStr = "前々期同月"

        End Select

        Return rtnStr
    End Function

    ''' <summary>
    ''' 半角スペースと全角スペースを削除します
    ''' </summary>
    ''' <param name="value">対象文字列</param>
    ''' <returns>半角スペースと全角スペースを削除した文字列</returns>
    Public Function ReplaceSpace(ByVal value As String) As String
        Dim rtnStr As String = String.Empty

        rtnStr = value.Replace(" ", "").Replace("　", "")

        Return rtnStr
    End Function

End Class
