Partial Class frmZaiGtMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents txtHyojiName8 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode8 As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName7 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode7 As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHyojiName6 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode6 As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclShoriKamoku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShoriBumon As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShoriKamokuHojoCode As Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclShoriBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents dgdTekiyo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtTekiyo As Framework.UI.JalnorexSheetEx
    Friend WithEvents pnlMotocho As Framework.UI.JalnorexPanel
    Friend WithEvents pnlKensakuMotocho As Framework.UI.JalnorexPanel
    Friend WithEvents btnDetailedSearch As Framework.UI.JalnorexButton
    Friend WithEvents pnlShoriBumon As Framework.UI.JalnorexPanel
    Friend WithEvents pnlShoriKamoku As Framework.UI.JalnorexPanel
    Friend WithEvents uclShoriKamokuCode As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents gpbKamokuIndex As Framework.UI.JalnorexGroupBox
    Friend WithEvents optCsvHojoOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCsvHojoOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents btnKamokuIndex As Framework.UI.JalnorexButton
    Friend WithEvents lblKamokuIndex As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuIndexHelp As Framework.UI.JalnorexLinkLabel
    Friend WithEvents chkDuplexBackPageBreak As Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlDuplexBackPageBreak As Framework.UI.JalnorexPanel
    Friend WithEvents flpVariablePanel As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents pnlGokeiTenki As Framework.UI.JalnorexPanel
    Friend WithEvents optGokeiTenki1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optGokeiTenki0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblGokeiTenki As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCSV As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclShoriHojoCode As Fw.UI.ZaiFwHojoIDTextEditor
End Class
