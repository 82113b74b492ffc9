Partial Public Class CZaiShisanhyoFormHeaderData


End Class
