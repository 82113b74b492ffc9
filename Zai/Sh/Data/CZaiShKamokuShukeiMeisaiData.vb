' Partial class that only adds a public constant whose value is the class's own name.
Partial Public Class CZaiShKamokuShukeiMeisaiData
    Public Const TypeDataSetId As String = "CZaiShKamokuShukeiMeisaiData"
End Class
