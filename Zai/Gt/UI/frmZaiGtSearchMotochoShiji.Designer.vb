Partial Class frmZaiGtSearchMotochoShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    Friend WithEvents lblFromSearchKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToSearchKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToSearchBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromSearchBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclSearchBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSearchKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSearchKariKashiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchKariKashiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchKariKashiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFromSearchKamokuHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclSearchKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToSearchKamokuHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtToSearchMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFromSearchMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFromSearchMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromSearchDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFromSearchDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFromToSearchDate As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToSearchMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToSearchDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblToSearchDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclSearchMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtFromSearchDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclSearchDenpyoNumber As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromSearchDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToSearchDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToSearchDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblToSearchDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbSearch1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbSearch2 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSearchInputKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchInputKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchInputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchInputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFromToSearchKamokuHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents uclNarrowFusen As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwNarrowClipNote
    Friend WithEvents optSearchZeikomiKbn4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents gpbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents cmbTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents uclTokurei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor
End Class
