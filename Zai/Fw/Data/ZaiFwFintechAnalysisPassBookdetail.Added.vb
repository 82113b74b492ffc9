' Adds the parsed line data, Nothing until set, and DetailData, an empty string list.
Partial Public Class ZaiFwFintechAnalysisPassBookdetail
    Public Property AnalysisLineData As ZaiFwFintechAnalysisLineData      ' 行の解析データ
    Public Property DetailData As New List(Of String)                    ' 明細の読み取りデータ
End Class
