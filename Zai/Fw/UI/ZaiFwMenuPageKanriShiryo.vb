' Subclass of ZaiFwMenuPageBase whose only own code is a constructor that calls
' InitializeComponent.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Microsoft.VisualBasic


Public Class ZaiFwMenuPageKanriShiryo
    Inherits ZaiFwMenuPageBase


    Public Sub New()
        InitializeComponent()
    End Sub

End Class
