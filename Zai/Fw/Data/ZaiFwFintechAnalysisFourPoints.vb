''' <summary>
''' Four integer X/Y pairs outlining a quadrilateral region; this class enforces no corner order or
''' bounds.
''' </summary>
Public Class ZaiFwFintechAnalysisFourPoints
    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer
    Public Property X3 As Integer
    Public Property Y3 As Integer
    Public Property X4 As Integer
    Public Property Y4 As Integer

End Class
