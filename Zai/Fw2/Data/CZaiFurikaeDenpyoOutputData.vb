Partial Public Class CZaiFurikaeDenpyoOutputData
    Inherits Global.System.Data.DataSet
End Class
