Partial Class frmZaiBmSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents optOutputHiritsu0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputHiritsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputHiritsuSanshutsu As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputHiritsuSanshutsu1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputHiritsuSanshutsu0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputHiritsuSanshutsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbHaifugakuSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents optHaifugakuSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHaifugakuSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOyaBumonLevel As Framework.UI.JalnorexPanel
    Friend WithEvents uclOyaBumonLevel As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtOyaBumonLevel As Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlKoBumonLevel As Framework.UI.JalnorexPanel
    Friend WithEvents txtKoBumonLevel As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclKoBumonLevel As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKingakuType1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuType0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuType As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtToNinniShukeiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToNinniShukeiCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtFromNinniShukeiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclFromNinniShukeiCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents gpbOyaBumon As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlOyaBumonHanni As Framework.UI.JalnorexPanel
    Friend WithEvents uclFromOyaBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtToOyaBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToOyaBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToOyaBumonHanni As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromOyaBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblOyaBumonSetsumei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblOyaBumonSetsumei2 As Framework.UI.JalnorexLabel
    Friend WithEvents uclOyaBumonHanni As Fw.UI.ZaiFwEqualLayoutWithColon

End Class
