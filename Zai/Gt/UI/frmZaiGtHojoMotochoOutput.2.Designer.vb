Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents linKamokuHojoCode7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFromToKamokuHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromKamokuHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclToKamokuHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents pnlOutputStyle As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDuplexBackPageBreak As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents chkDuplexBackPageBreak As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
End Class
