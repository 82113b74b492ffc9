Partial Public Class ZaiMenuBarControlData
End Class
