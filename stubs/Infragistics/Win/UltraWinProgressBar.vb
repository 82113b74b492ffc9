' Stand-in for the Infragistics progress bar types, written for this project from the way its
' files call them (not the vendor's code).
Namespace Infragistics.Win.UltraWinProgressBar

    Public Enum ProgressBarStyle
        [Default] = 0
        Continuous = 1
        Segmented = 2
    End Enum

End Namespace
