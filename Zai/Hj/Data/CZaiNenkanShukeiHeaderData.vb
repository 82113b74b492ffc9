Partial Public Class CZaiNenkanShukeiHeaderData
End Class
