Partial Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents dgdKamokuZandakaTsuki As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdKamokuZandakaRengetsu As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents uclKeikaTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor

End Class
