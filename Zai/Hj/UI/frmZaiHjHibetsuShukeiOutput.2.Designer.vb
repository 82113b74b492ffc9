Partial Public Class frmZaiHjHibetsuShukeiOutput
    Inherits Global.Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Friend WithEvents uclHojoShiteiToHojoCode As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor

    '''<summary>
    '''コントロール txtHojoShiteiFromHojoName の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiFromHojoName As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''ラベル lblHojoShiteiFromTo の動作を定義します
    '''</summary>
    Friend WithEvents lblHojoShiteiFromTo As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclHojoShiteiFromHojoCode As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor

    Private WithEvents uclHojoShiteiKamokuCode1 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    '''<summary>
    '''コントロール lblHojoShiteiLine の動作を定義します
    '''</summary>
    Friend WithEvents lblHojoShiteiLine As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    '''<summary>
    '''ラベル lblHojoShiteiHyojiName の動作を定義します
    '''</summary>
    Friend WithEvents lblHojoShiteiHyojiName As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName10 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName10 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName9 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName9 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName8 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName8 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName7 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName7 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName6 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName6 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName5 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName5 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName4 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName4 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName3 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName3 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName2 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '''<summary>
    '''コントロール txtHojoShiteiHyojiName1 の動作を定義します
    '''</summary>
    Friend WithEvents txtHojoShiteiHyojiName1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor


    Friend WithEvents uclHojoShiteiKamokuCode2 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode3 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode4 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode5 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode6 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode7 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode8 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode9 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoShiteiKamokuCode10 As Global.Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    '''<summary>
    '''コントロール optOutputKbn0 の動作を定義します
    '''</summary>
    Friend WithEvents optOutputKbn0 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optOutputKbn1 の動作を定義します
    '''</summary>
    Friend WithEvents optOutputKbn1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optKessanShiwake1 の動作を定義します
    '''</summary>
    Friend WithEvents optKessanShiwake1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optKessanShiwake0 の動作を定義します
    '''</summary>
    Friend WithEvents optKessanShiwake0 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''グループ ボックス gpbHojoShiteiSelectPrintRange の動作を定義します
    '''</summary>
    Friend WithEvents gpbHojoShiteiSelectPrintRange As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    '''<summary>
    '''コントロール optHojoShiteiSelectPrintRange2 の動作を定義します
    '''</summary>
    Friend WithEvents optHojoShiteiSelectPrintRange2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optHojoShiteiSelectPrintRange1 の動作を定義します
    '''</summary>
    Friend WithEvents optHojoShiteiSelectPrintRange1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optHojoShiteiSelectPrintRange0 の動作を定義します
    '''</summary>
    Friend WithEvents optHojoShiteiSelectPrintRange0 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''グループ ボックス gpbKanjoShiteiSelectPrintRange の動作を定義します
    '''</summary>
    Friend WithEvents gpbKanjoShiteiSelectPrintRange As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    '''<summary>
    '''コントロール optKanjoShiteiSelectPrintRange2 の動作を定義します
    '''</summary>
    Friend WithEvents optKanjoShiteiSelectPrintRange2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optKanjoShiteiSelectPrintRange1 の動作を定義します
    '''</summary>
    Friend WithEvents optKanjoShiteiSelectPrintRange1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    '''<summary>
    '''コントロール optKanjoShiteiSelectPrintRange0 の動作を定義します
    '''</summary>
    Friend WithEvents optKanjoShiteiSelectPrintRange0 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

End Class
