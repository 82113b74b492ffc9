''' <summary>
''' Creation only runs InitializeComponent to set up its components.
''' </summary>
Public Class ZaiFwImplantGuideFurikaeJisho

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
