' A menu page derived from ZaiFwMenuPageBase; its only added behaviour is building its components
' when constructed.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.Windows.Forms

Partial Public Class ZaiFwMenuPageShiwakeInputGetsuji
    Inherits ZaiFwMenuPageBase

    ''' <summary>
    ''' InitializeComponent runs in the constructor so the controls exist before the page is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
