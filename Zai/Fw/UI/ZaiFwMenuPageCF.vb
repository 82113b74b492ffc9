' Menu page built on ZaiFwMenuPageBase whose only added behavior is a constructor that runs base
' construction and then InitializeComponent.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data.ProcessData
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceSupport.ClientSide
Imports Jalnorex.Ixvorio.Framework.Data
Imports Infragistics.Win

Partial Public Class ZaiFwMenuPageCF
    Inherits ZaiFwMenuPageBase

#Region " Controls "

#End Region

#Region " Constructor"

    Public Sub New()
        ' VB requires MyBase.New as the first constructor statement, so base setup always runs
        ' before InitializeComponent.
        MyBase.New()

        InitializeComponent()
    End Sub

#End Region

#Region " Protected Method "

#End Region

End Class

#Region " Search Control "


#End Region
