Partial Public Class ZaiMenuControlData

End Class
