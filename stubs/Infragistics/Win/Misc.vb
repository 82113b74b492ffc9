' Stand-in for the Infragistics Win Misc types, written for this project from the way its files
' call them (not the vendor's code).
Namespace Infragistics.Win.Misc

    Public Enum GroupBoxCaptionAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    Public Enum EmbeddableElementDisplayStyle
        [Default] = 0
        Standard
        Office2007
    End Enum

End Namespace
