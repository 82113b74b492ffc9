Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    Protected Friend WithEvents uclBaseFunction As JalnorexFunctionControl
    Friend WithEvents pnlZandakaDockingLeft As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents JalnorexPanel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlBaseArea As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlBaseList As Framework.UI.JalnorexPanel
    Protected Friend WithEvents splBaseImplantGuide As Framework.UI.JalnorexSplitter
    Protected Friend WithEvents pnlBaseImplantGuide As Framework.UI.JalnorexPanel

    Protected Friend WithEvents pnlBaseUserArea As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlBaseGetsuji As Framework.UI.JalnorexPanel
    Protected Friend WithEvents GetsujiSelector1 As ZaiFwGetsujiSelector

    Protected Friend WithEvents pnlBaseInput As Framework.UI.JalnorexPanel
    Protected Friend WithEvents btnBaseAffirmation As Framework.UI.JalnorexButton
    Friend WithEvents pnlZandakaDockingRight As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents pnlImage As JalnorexPanel
    Public WithEvents picImage As ZaiFwZoomPictuerBox
    Private WithEvents btnAlt_Z As Framework.UI.JalnorexButton
    Private WithEvents btnAlt_S As Framework.UI.JalnorexButton
    Public WithEvents LockImageList As System.Windows.Forms.ImageList
    Public WithEvents epdShohizeigaku As System.Windows.Forms.ErrorProvider
    Public WithEvents epdKariSeikyuKbn As System.Windows.Forms.ErrorProvider
    Public WithEvents epdKashiSeikyuKbn As System.Windows.Forms.ErrorProvider
    Public WithEvents FintechImageList As ZaiFwFintechImageList
    Public WithEvents epdImage As ErrorProvider
    Public WithEvents ClipNoteImageList As ImageList

End Class
