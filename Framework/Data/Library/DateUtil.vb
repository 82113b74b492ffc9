' Converts between Gregorian dates and Japanese era dates using a fixed table of five eras,
' ordered oldest first. Gregorian-to-era conversion scans the table for the latest era that has
' started. Era-to-Gregorian conversion and the year, month and day range helpers find the era
' through FindEra, which accepts a number, name, abbreviation or symbol. Era years count from 1 in
' the Gregorian year the era began, so every conversion adds or subtracts StartDate.Year.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' 西暦と和暦の変換
    ''' </summary>
    Public Class DateUtil

        ''' <summary>元号の情報</summary>
        <Serializable()>
        Public Class JapaneseEraInfo
            ''' <summary>元号番号（1:明治 … 5:令和）</summary>
            Public Property Number As Integer
            ''' <summary>元号番号（Number と同じ）</summary>
            Public ReadOnly Property EraNumber As Integer
                Get
                    Return Me.Number
                End Get
            End Property
            ''' <summary>元号名</summary>
            Public Property Name As String
            ''' <summary>記号（M/T/S/H/R）</summary>
            Public Property Symbol As String
            ''' <summary>略称</summary>
            Public Property Abbreviation As String
            ''' <summary>開始日</summary>
            Public Property StartDate As Date
            ''' <summary>終了日（現元号は Date.MaxValue）</summary>
            Public Property EndDate As Date

            ''' <summary>
            ''' Friend, so era entries are built only inside this assembly, as in the Eras table
            ''' below.
            ''' </summary>
            Friend Sub New(ByVal number As Integer, ByVal name As String, ByVal symbol As String, ByVal abbreviation As String, ByVal startDate As Date, ByVal endDate As Date)
                Me.Number = number
                Me.Name = name
                Me.Symbol = symbol
                Me.Abbreviation = abbreviation
                Me.StartDate = startDate
                Me.EndDate = endDate
            End Sub
        End Class

        ''' <summary>
        ''' Must stay in ascending StartDate order, because ToJapaneseEra keeps the last entry whose
        ''' start it has passed. An EndDate of Date.MaxValue marks the open-ended current era for
        ''' the range helpers.
        ''' </summary>
        Private Shared ReadOnly Eras As JapaneseEraInfo() = {
            New JapaneseEraInfo(1, "明治", "M", "明", New Date(1868, 9, 8), New Date(1912, 7, 29)),
            New JapaneseEraInfo(2, "大正", "T", "大", New Date(1912, 7, 30), New Date(1926, 12, 24)),
            New JapaneseEraInfo(3, "昭和", "S", "昭", New Date(1926, 12, 25), New Date(1989, 1, 7)),
            New JapaneseEraInfo(4, "平成", "H", "平", New Date(1989, 1, 8), New Date(2019, 4, 30)),
            New JapaneseEraInfo(5, "令和", "R", "令", New Date(2019, 5, 1), Date.MaxValue)}

        ''' <summary>元号の数</summary>
        Public Shared ReadOnly Property JapaneseEraInfoCollectionCount As Integer
            Get
                Return Eras.Length
            End Get
        End Property

        ''' <summary>古い順で index 番目の元号</summary>
        Public Shared Function JapaneseEraInfoCollectionInfo(ByVal index As Integer) As JapaneseEraInfo
            ' Index 0 is Meiji; an index outside 0 to Count - 1 throws from the array access.
            Return Eras(index)
        End Function

        ''' <summary>西暦日付を和暦にする</summary>
        Public Shared Function ToJapaneseEra(ByVal value As Date) As JapaneseEra
            Dim info As JapaneseEraInfo = Eras(0)
            ' Every entry is checked, so the last era whose StartDate is on or before value wins.
            ' For 2019-04-15 Heisei is kept, because Reiwa starts on 2019-05-01.
            For Each e As JapaneseEraInfo In Eras
                If value >= e.StartDate Then info = e
            Next
            ' The era year is counted from the era's first Gregorian year: 2023-04-01 gives 2023 -
            ' 2019 + 1 = Reiwa 5.
            Return New JapaneseEra With {
                .Era = info.Name, .EraNumber = info.Number, .Symbol = info.Symbol, .Abbreviation = info.Abbreviation,
                .Year = value.Year - info.StartDate.Year + 1, .Month = value.Month, .Day = value.Day}
        End Function

        ''' <summary>
        ''' 数値の日付を和暦にする（8 桁は yyyyMMdd、6 桁は yyyyMM の 1 日、それ以外は西暦年の 1 月 1 日）
        ''' </summary>
        Public Shared Function ToJapaneseEra(ByVal value As Integer) As JapaneseEra
            ' ToDate picks the layout by size: 20230401 becomes 2023-04-01, 202304 becomes
            ' 2023-04-01, and 2023 becomes 2023-01-01.
            Return ToJapaneseEra(ToDate(value))
        End Function

        ''' <summary>和暦（元号番号・元号名・記号のいずれか）を西暦日付にする</summary>
        Public Shared Function ToChristianEra(ByVal era As Object, ByVal year As Integer, ByVal month As Integer, ByVal day As Integer) As Date
            Dim info As JapaneseEraInfo = FindEra(era)
            ' Reiwa 5 becomes year 2019 + 5 - 1 = 2023. Month and day are used as given, and an
            ' impossible date throws from the Date constructor.
            Return New Date(info.StartDate.Year + year - 1, month, day)
        End Function

        ''' <summary>
        ''' 和暦を西暦日付にする。元号番号 0 のときは year を西暦年とし、
        ''' 100 未満なら顧問先の事業年度（開始）の元号の年とみなす。
        ''' </summary>
        Public Shared Function ToChristianEra2(ByVal userContext As UserContextData, ByVal eraNumber As Integer, ByVal year As Integer, ByVal month As Integer, ByVal day As Integer) As Date
            If eraNumber <> 0 Then Return ToChristianEra(eraNumber, year, month, day)
            ' A year of 100 or more is taken as Gregorian. Below that it is read in the base
            ' date's era, so year 5 with a Reiwa base becomes 2023.
            If year >= 100 Then Return New Date(year, month, day)
            Dim baseEra As JapaneseEra = ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
            Return ToChristianEra(baseEra.EraNumber, year, month, day)
        End Function

        ''' <summary>元号の年の範囲（1 から最終年）</summary>
        Public Shared Function GetYearRange(ByVal era As Object) As Integer()
            Dim info As JapaneseEraInfo = FindEra(era)
            ' A current era has no end, so its years are capped at 99. A closed era runs to its
            ' end year, so Heisei (1989 to 2019) gives 1 to 31.
            Dim lastYear As Integer = If(info.EndDate = Date.MaxValue, 99, info.EndDate.Year - info.StartDate.Year + 1)
            Return Enumerable.Range(1, lastYear).ToArray()
        End Function

        ''' <summary>元号の年の月の範囲</summary>
        Public Shared Function GetMonthRange(ByVal era As Object, ByVal year As Integer) As Integer()
            Dim info As JapaneseEraInfo = FindEra(era)
            Dim westernYear As Integer = info.StartDate.Year + year - 1
            ' Only the era's first and last Gregorian years are cut short: Reiwa 1 gives May to
            ' December, and Heisei 31 gives January to April.
            Dim fromMonth As Integer = If(westernYear = info.StartDate.Year, info.StartDate.Month, 1)
            Dim toMonth As Integer = If(info.EndDate <> Date.MaxValue AndAlso westernYear = info.EndDate.Year, info.EndDate.Month, 12)
            Return Enumerable.Range(fromMonth, toMonth - fromMonth + 1).ToArray()
        End Function

        ''' <summary>元号の年月の日の範囲</summary>
        Public Shared Function GetDayRange(ByVal era As Object, ByVal year As Integer, ByVal month As Integer) As Integer()
            Dim info As JapaneseEraInfo = FindEra(era)
            Dim westernYear As Integer = info.StartDate.Year + year - 1
            ' The era's first month starts on its start day and its last month stops on its end
            ' day. Showa 1 December gives 25 to 31, and Showa 64 January gives 1 to 7.
            Dim fromDay As Integer = If(westernYear = info.StartDate.Year AndAlso month = info.StartDate.Month, info.StartDate.Day, 1)
            Dim toDay As Integer = Date.DaysInMonth(westernYear, month)
            If info.EndDate <> Date.MaxValue AndAlso westernYear = info.EndDate.Year AndAlso month = info.EndDate.Month Then toDay = info.EndDate.Day
            Return Enumerable.Range(fromDay, toDay - fromDay + 1).ToArray()
        End Function

        ''' <summary>元号番号・元号名・略称・記号から元号を探す</summary>
        Private Shared Function FindEra(ByVal era As Object) As JapaneseEraInfo
            ' Nothing becomes an empty key, which matches no era and so throws ArgumentException.
            ' Number, name and abbreviation must match exactly after trimming, while the symbol
            ' ignores case, so "r" and "R" both find Reiwa.
            Dim key As String = If(era Is Nothing, String.Empty, era.ToString().Trim())
            For Each e As JapaneseEraInfo In Eras
                If key = e.Number.ToString() OrElse key = e.Name OrElse key = e.Abbreviation OrElse String.Equals(key, e.Symbol, StringComparison.OrdinalIgnoreCase) Then Return e
            Next
            Throw New ArgumentException(String.Format("元号 '{0}' はありません。", key), NameOf(era))
        End Function

        Private Shared Function ToDate(ByVal value As Integer) As Date
            ' Eight-digit values split as yyyyMMdd and six-digit ones as yyyyMM; anything smaller
            ' is a bare year. Out-of-range parts throw from the Date constructor.
            If value >= 10000101 Then Return New Date(value \ 10000, (value \ 100) Mod 100, value Mod 100)
            If value >= 100001 Then Return New Date(value \ 100, value Mod 100, 1)
            Return New Date(value, 1, 1)
        End Function

    End Class

End Namespace
