Partial Public Class frmZaiHjHibetsuShukeiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents optOutputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    '''<summary>
    '''uclOutputTanni コントロール
    '''</summary>
    Friend WithEvents uclOutputTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''gpbSelectKanjoHojo コントロール
    '''</summary>
    Friend WithEvents gpbSelectKanjoHojo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    '''<summary>
    '''optSelectKanjoHojo1 コントロール
    '''</summary>
    Friend WithEvents optSelectKanjoHojo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSelectKanjoHojo0 コントロール
    '''</summary>
    Friend WithEvents optSelectKanjoHojo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    '''<summary>
    '''pnlKanjoShitei コントロール
    '''</summary>
    Friend WithEvents pnlKanjoShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

    '''<summary>
    '''gpbKanjoShiteiJogaiKamoku コントロール
    '''</summary>
    Friend WithEvents gpbKanjoShiteiJogaiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    '''<summary>
    '''linKanjoShiteiLine コントロール
    '''</summary>
    Friend WithEvents linKanjoShiteiLine As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

    '''<summary>
    '''lblKanjoShiteiHyojiName コントロール
    '''</summary>
    Friend WithEvents lblKanjoShiteiHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKanjoShiteKamokuCode コントロール
    '''</summary>
    Friend WithEvents lblKanjoShiteKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    '''<summary>
    '''txtKanjoShiteiHyojiName10 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName10 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode10 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName9 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName9 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode9 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode9 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName8 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName8 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode8 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode8 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName7 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName7 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode7 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode7 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName6 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName6 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode6 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode6 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName5 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName5 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode5 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName4 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName4 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode4 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName3 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode3 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName2 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode2 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''txtKanjoShiteiHyojiName1 コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiHyojiName1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiKamokuCode1 コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiKamokuCode1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''gpbKanjoShiteiKamokuHanni コントロール
    '''</summary>
    Friend WithEvents gpbKanjoShiteiKamokuHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    '''<summary>
    '''txtKanjoShiteiToKamokuName コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiToKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiToKamokuCode コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiToKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''lblKanjoShiteiFromTo コントロール
    '''</summary>
    Friend WithEvents lblKanjoShiteiFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    '''<summary>
    '''txtKanjoShiteiFromKamokuName コントロール
    '''</summary>
    Friend WithEvents txtKanjoShiteiFromKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclKanjoShiteiFromKamokuCode コントロール
    '''</summary>
    Friend WithEvents uclKanjoShiteiFromKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''pnlHojoShitei コントロール
    '''</summary>
    Friend WithEvents pnlHojoShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

    '''<summary>
    '''gpbHojoShiteiOutputKamoku コントロール
    '''</summary>
    Friend WithEvents gpbHojoShiteiOutputKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    '''<summary>
    '''txtHojoShiteiOutputKamokuName コントロール
    '''</summary>
    Friend WithEvents txtHojoShiteiOutputKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclHojoShiteiOutputKamokuCode コントロール
    '''</summary>
    Friend WithEvents uclHojoShiteiOutputKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor

    '''<summary>
    '''gpbHojoShiteiJogaiKamoku コントロール
    '''</summary>
    Friend WithEvents gpbHojoShiteiJogaiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    '''<summary>
    '''lblHojoShiteiHojoCode コントロール
    '''</summary>
    Friend WithEvents lblHojoShiteiHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    '''<summary>
    '''gpbHojoShiteiHojoHanni コントロール
    '''</summary>
    Friend WithEvents gpbHojoShiteiHojoHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    '''<summary>
    '''txtHojoShiteiToHojoName コントロール
    '''</summary>
    Friend WithEvents txtHojoShiteiToHojoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor


End Class
