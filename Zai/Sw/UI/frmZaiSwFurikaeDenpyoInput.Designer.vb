Partial Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    Friend WithEvents uclKashiZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
    Friend WithEvents uclKashiHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Friend WithEvents uclKashiKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
    Friend WithEvents uclKashiInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
    Friend WithEvents uclKariBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
    Friend WithEvents uclKariInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
    Friend WithEvents uclKariKazeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
    Friend WithEvents uclKariSeikyuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
    Friend WithEvents uclKariZeiritsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
End Class
