Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents uclAitekataBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
    Friend WithEvents uclAitekataInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
    Friend WithEvents uclAitekataKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
    Friend WithEvents uclAitekataSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
    Friend WithEvents uclAitekataZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
    Friend WithEvents uclAitekataHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Friend WithEvents uclAitekataKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
    Friend WithEvents txtAitekataKamokuHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtAitekataHojoHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblNyukingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtNyukingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShukkingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtShukkingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

#End Region

End Class
