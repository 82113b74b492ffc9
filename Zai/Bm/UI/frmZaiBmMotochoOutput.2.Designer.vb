Partial Class frmZaiBmMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents uclKamokuCode1 As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents lblKamokuCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents pnlBumonHanni As Framework.UI.JalnorexPanel
    Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtToKamokuName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclBumonHanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlDuplexBackPageBreak As Framework.UI.JalnorexPanel
    Friend WithEvents chkDuplexBackPageBreak As Framework.UI.JalnorexCheckEditor
End Class
