''' <summary>
''' 解析した 1 行の読み取り値 (通帳・帳簿の明細の AnalysisLineData): the date read on the line, Nothing
''' when the line carries none.
''' </summary>
Public Class ZaiFwFintechAnalysisLineData
    Public Property [Date] As String                    ' 日付
End Class
