Partial Class frmZaiPjInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents uclBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtBasho As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtUkeoiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDateKansei As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblColon14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDateKansei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUkeoiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBasho As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColon1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHyojijun As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHyojijunContent As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDateShuryo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDateKaishi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtDateShuryo As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtDateKaishi As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents gpbProjectInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdProjectList As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblHacchusha As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtHacchusha As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTeiseiMode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkKanseiHandan As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkGenkaFurikae As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkNendoIdo As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblYen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtProjectCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblProjectCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents shtProjectList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents picKanseiDateChangeBan As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents lblToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents picGenkaFurikaeChangeBan As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents lblProjectInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
