''' <summary>
''' Page class whose only behavior is running InitializeComponent when constructed.
''' </summary>
Public Class ZaiFwMenuPageTokubetsu

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
