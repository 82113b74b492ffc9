''' <summary>
''' Constructing this class only runs InitializeComponent, which builds its designer-defined
''' controls.
''' </summary>
Public Class ZaiFwMenuPageKeieiBunseki

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
