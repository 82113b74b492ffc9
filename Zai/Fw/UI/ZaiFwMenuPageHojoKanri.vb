' Defines a menu page whose only behavior is building its designed components when it is
' constructed.
Imports Framework.Data
Imports Framework.UI
Imports Framework.UI.Forms
Imports Infragistic = Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiFwMenuPageHojoKanri

    ''' <summary>
    ''' Any further setup belongs after InitializeComponent, so that it runs once the components
    ''' exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
