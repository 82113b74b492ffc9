Partial Public Class ZaiKanjoKamokuGenponData

End Class
