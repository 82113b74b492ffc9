' Partial class exposing its own name as a public string constant.
Partial Public Class CZaiShikinguriJikokinyu2HeaderData
    Public Const TypeDataSetId As String = "CZaiShikinguriJikokinyu2HeaderData"

End Class
