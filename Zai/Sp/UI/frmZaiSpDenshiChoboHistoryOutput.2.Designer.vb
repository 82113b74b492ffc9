Partial Class frmZaiSpDenshiChoboHistoryOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents pnlKessanShiwake As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblToOutputMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputKbn As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbSerialNumberRangeSelect As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFromToSerialNumber As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToSerialNumber As Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFromSerialNumber As Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents optRangeSerialNumber As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRangeAll As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSearchHistory As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optDoSearchHistory As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDoNotSearchHistory As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFromToSearchDate As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToSearchDate As Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtFromSearchDate As Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblSearchUserID As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSearchDate As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboSearchUserID As Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents pnlSerialNumberRange As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlSearchHistorySetting As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexGroupBox2 As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents JalnorexGroupBox3 As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlProjectOutput As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optProject1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optProject0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents ZaiFwEqualLayoutWithColon4 As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    Friend WithEvents pnlBumonOutput As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optBumon1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumon0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents ZaiFwEqualLayoutWithColon3 As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    Friend WithEvents pnlHojoOutput As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optHojoKamoku1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojoKamoku0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents ZaiFwEqualLayoutWithColon2 As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    Friend WithEvents JalnorexPanel7 As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKanjoKamoku1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanjoKamoku0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents ZaiFwEqualLayoutWithColon1 As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSortOrder As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSortOrder1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSortOrder0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblSortOrder As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOtherSearch As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlOtherSearch As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblOtherSearchKingakuTaniTo As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblOtherSearchKingakuTaniFrom As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblOtherSearchKingaku As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtOtherSearchKingakuTo As Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOtherSearchFromToKingaku As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSearchKingakuFrom As Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOtherSearchDate As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblOtherSearchToDay As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSearchToDay As Ixvorio.Framework.UI.JalnorexNumericEditor
End Class
