''' <summary>
''' Builds its controls by calling InitializeComponent whenever an instance is constructed.
''' </summary>
Public Class ZaiFwMenuPageBumonKanri

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
