' Menu page that takes all its behavior from ZaiFwMenuPageBase; the constructor only runs
' InitializeComponent.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("10.3.0")>
Public Class ZaiFwMenuPageKessan_Kojin
    Inherits ZaiFwMenuPageBase

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
