' Stand-in for the Infragistics Win Misc types, written for this project from the way its files
' call them (not the vendor's code). The check editor is a Windows Forms CheckBox, the scroll bar a
' Windows Forms VScrollBar.
Namespace Infragistics.Win.Misc

    Public Enum GroupBoxCaptionAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    ''' <summary>Check box (a Windows Forms CheckBox).</summary>
    Public Class UltraCheckEditor
        Inherits System.Windows.Forms.CheckBox
    End Class

    Public Enum EmbeddableElementDisplayStyle
        [Default] = 0
        Standard
        Office2007
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinScrollBar

    ''' <summary>Scroll bar (a Windows Forms vertical scroll bar).</summary>
    Public Class UltraScrollBar
        Inherits System.Windows.Forms.VScrollBar
        Implements System.ComponentModel.ISupportInitialize
        ''' <summary>Designer initialisation (nothing to do)</summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
