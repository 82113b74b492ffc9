Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " Windows フォーム デザイナーで生成されたコード "

    Friend WithEvents optOutputKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKamokuPageShitei As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtFromPage As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToPage As Framework.UI.JalnorexNumericEditor
    Friend WithEvents gpbJogaiShiteiKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtHyojiName5 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName4 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName3 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents txtHyojiName1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName10 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName9 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName8 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName7 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHyojiName6 As Framework.UI.JalnorexTextEditor
    Friend WithEvents optOutputStyle1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputStyle0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputStyle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputStyle2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKamokuCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclPage As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromToPage As Framework.UI.JalnorexLabel
    Friend WithEvents uclKamokuHojoCode1 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode2 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode3 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode4 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode5 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode6 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode7 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode8 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode9 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojoCode10 As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblHojoCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblCode As Framework.UI.JalnorexLabel
    Friend WithEvents linHeader1 As Framework.UI.JalnorexLine
    Friend WithEvents linHeader0 As Framework.UI.JalnorexLine
    Friend WithEvents linHeader2 As Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode1 As Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode2 As Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode3 As Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode4 As Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode5 As Framework.UI.JalnorexLine
    Friend WithEvents linKamokuHojoCode6 As Framework.UI.JalnorexLine
#End Region

End Class
