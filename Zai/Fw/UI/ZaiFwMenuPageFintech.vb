''' <summary>
''' Derives from ZaiFwMenuPageBase and adds only a constructor that calls InitializeComponent.
''' </summary>
Public Class ZaiFwMenuPageFintech
    Inherits ZaiFwMenuPageBase

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
