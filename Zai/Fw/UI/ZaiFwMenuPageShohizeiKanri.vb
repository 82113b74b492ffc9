' Declares a version-tagged class whose constructor only calls InitializeComponent.
#Region " Option "

Option Strict On
Option Explicit On

#End Region


<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.3.0")> _
Public Class ZaiFwMenuPageShohizeiKanri

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
