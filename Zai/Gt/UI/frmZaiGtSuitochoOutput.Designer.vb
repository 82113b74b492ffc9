Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiGtSuitochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents gpbKamokuCodeShitei As JalnorexGroupBox
    Friend WithEvents uclKamokuCodeShitei As ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuCodeShiteiFrom As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuCodeShiteiTo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblFromToKamokuCode As JalnorexLabel
    Friend WithEvents gpbJogaiShiteiKamoku As JalnorexGroupBox
    Friend WithEvents linKamokuHojoCode10 As JalnorexLine
    Friend WithEvents linKamokuHojoCode9 As JalnorexLine
    Friend WithEvents linKamokuHojoCode8 As JalnorexLine
    Friend WithEvents linKamokuHojoCode7 As JalnorexLine
    Friend WithEvents linKamokuHojoCode6 As JalnorexLine
    Friend WithEvents linKamokuHojoCode5 As JalnorexLine
    Friend WithEvents linKamokuHojoCode4 As JalnorexLine
    Friend WithEvents linKamokuHojoCode3 As JalnorexLine
    Friend WithEvents linKamokuHojoCode1 As JalnorexLine
    Friend WithEvents linKamokuHojoCode2 As JalnorexLine
    Friend WithEvents linHeader2 As JalnorexLine
    Friend WithEvents linHeader1 As JalnorexLine
    Friend WithEvents linHeader0 As JalnorexLine
    Friend WithEvents lblHyojiName As JalnorexLabel
    Friend WithEvents txtHyojiName1 As JalnorexTextEditor
    Friend WithEvents lblHojoCode As JalnorexLabel
    Friend WithEvents lblKamokuCode As JalnorexLabel
    Friend WithEvents uclKamokuHojoCode1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblCode As JalnorexLabel
    Friend WithEvents txtHyojiName10 As JalnorexTextEditor
    Friend WithEvents txtHyojiName9 As JalnorexTextEditor
    Friend WithEvents txtHyojiName8 As JalnorexTextEditor
    Friend WithEvents txtHyojiName7 As JalnorexTextEditor
    Friend WithEvents txtHyojiName6 As JalnorexTextEditor
    Friend WithEvents txtHyojiName5 As JalnorexTextEditor
    Friend WithEvents txtHyojiName4 As JalnorexTextEditor
    Friend WithEvents txtHyojiName3 As JalnorexTextEditor
    Friend WithEvents txtHyojiName2 As JalnorexTextEditor
    Friend WithEvents uclKamokuHojoCode10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode9 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode8 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode7 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode6 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents pnlDuplexBackPageBreak As JalnorexPanel
    Friend WithEvents chkDuplexBackPageBreak As JalnorexCheckEditor

End Class
