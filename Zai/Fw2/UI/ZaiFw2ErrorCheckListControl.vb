' Control class whose constructor does nothing beyond calling InitializeComponent.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.1")> _
Public Class ZaiFw2ErrorCheckListControl

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
