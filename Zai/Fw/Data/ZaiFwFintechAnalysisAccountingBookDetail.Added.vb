' Adds AnalysisLineData, the parsed line data, which stays Nothing until assigned.
Partial Public Class ZaiFwFintechAnalysisAccountingBookDetail
    Public Property AnalysisLineData As ZaiFwFintechAnalysisLineData      ' 行の解析データ
End Class
