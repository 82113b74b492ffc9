' One part of a partial class, holding a constant equal to the class's own name.
Partial Public Class CZaiKsKinyuKakudukeData
    Public Const TypeDataSetId As String = "CZaiKsKinyuKakudukeData"
End Class
