' Holds one Japanese era date, as filled in by DateUtil.ToJapaneseEra, and renders it in a long
' form and a compact form.
Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' 和暦の日付（元号と年月日）
    ''' </summary>
    <Serializable()>
    Public Class JapaneseEra

        ''' <summary>元号名（例 "令和"）</summary>
        Public Property Era As String = String.Empty
        ''' <summary>元号番号（1:明治 2:大正 3:昭和 4:平成 5:令和）</summary>
        Public Property EraNumber As Integer
        ''' <summary>元号の記号（例 "R"）</summary>
        Public Property Symbol As String = String.Empty
        ''' <summary>元号の略称（例 "令"）</summary>
        Public Property Abbreviation As String = String.Empty
        ''' <summary>和暦の年</summary>
        Public Property Year As Integer
        ''' <summary>月</summary>
        Public Property Month As Integer
        ''' <summary>日</summary>
        Public Property Day As Integer

        ''' <summary>"令和5年4月1日" の形</summary>
        Public ReadOnly Property Text As String
            Get
                ' Numbers are not padded, so Reiwa year 5, April 1 gives "令和5年4月1日".
                Return String.Format("{0}{1}年{2}月{3}日", Era, Year, Month, Day)
            End Get
        End Property

        ''' <summary>"R05.04.01" の形</summary>
        Public ReadOnly Property Text2 As String
            Get
                ' Each number is padded to two digits, so symbol R with 5, 4, 1 gives "R05.04.01".
                ' A year over 99 keeps all its digits.
                Return String.Format("{0}{1:00}.{2:00}.{3:00}", Symbol, Year, Month, Day)
            End Get
        End Property

    End Class

End Namespace
