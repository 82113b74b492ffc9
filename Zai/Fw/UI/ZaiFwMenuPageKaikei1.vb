''' <summary>
''' Constructing an instance only runs InitializeComponent; the class adds no other behavior.
''' </summary>
Public Class ZaiFwMenuPageKaikei1

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
