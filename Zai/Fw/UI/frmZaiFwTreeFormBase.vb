' Declares a form class whose only behavior is running InitializeComponent when constructed.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Public Class frmZaiFwTreeFormBase

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
