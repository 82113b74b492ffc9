' Formats a date as a Japanese-era string: DateUtil splits it into era, year, month and day, and
' each part is right-aligned in two characters.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfUiCommonUti
    ''' <summary>
    ''' 計算期間の日付を和暦で作成し、返却する
    ''' </summary>
    ''' <param name="keisanKikanDate">計算期間の日付</param>
    Public Function GetKeisankikan(ByVal keisanKikanDate As Date) As String

        Dim util As New DateUtil
        Dim jpEra As JapaneseEra

        jpEra = util.ToJapaneseEra(keisanKikanDate)

        Dim sb As StringBuilder = New StringBuilder("")

        sb.Append(String.Format("{0,2}", jpEra.Era))
        ' Year 1 formats as " 1年", and Replace turns it into "元年"; year 11 gives "11年", which has
        ' no space and stays unchanged.
        sb.Append(String.Format("{0,2}年", jpEra.Year).Replace(" 1", "元"))
        sb.Append(String.Format("{0,2}月", jpEra.Month))
        sb.Append(String.Format("{0,2}日", jpEra.Day))

        Return sb.ToString

    End Function

End Class
