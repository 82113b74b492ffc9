''' <summary>
''' Builds its UI components at construction and adds no other behavior.
''' </summary>
Public Class ZaiFwMenuPageKessan_Hojin

    ''' <summary>
    ''' Without the InitializeComponent call, its controls are never created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
