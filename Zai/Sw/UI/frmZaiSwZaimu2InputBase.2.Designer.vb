Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Class frmZaiSwZaimu2InputBase
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    Friend WithEvents uclKariBumonCode As ZaiFwSwBumonIDTextEditor
    Friend WithEvents uclKashiKamokuCode As ZaiFwSwKamokuIDTextEditor
    Friend WithEvents uclKashiHojoCode As ZaiFwSwHojoIDTextEditor
    Friend WithEvents uclKashiBumonCode As ZaiFwSwBumonIDTextEditor
    Friend WithEvents uclKariInputKbn As ZaiFwSwInputKbnTextEditor
    Friend WithEvents uclKashiZeiritsuKbn As ZaiFwSwZeiRitsuKbnTextEditor
    Friend WithEvents uclKashiSeikyuKbn As ZaiFwSwSeikyuKbnTextEditor
    Friend WithEvents uclKashiKazeiKbn As ZaiFwSwKazeiKbnTextEditor
    Friend WithEvents uclKashiInputKbn As ZaiFwSwInputKbnTextEditor
End Class
