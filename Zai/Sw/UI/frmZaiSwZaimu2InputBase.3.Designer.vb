Partial Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

    Friend WithEvents uclKariKazeiKbn As Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
    Friend WithEvents uclKariSeikyuKbn As Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
    Friend WithEvents uclKariZeiritsuKbn As Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
    Friend WithEvents uclTekiyo As Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
    Protected WithEvents vsbDenpyoIchiran As Framework.UI.JalnorexScrollBar
    Friend WithEvents linKashi As Framework.UI.JalnorexLine
    Friend WithEvents linKari As Framework.UI.JalnorexLine
    Friend WithEvents lblAdditionalInfo As Framework.UI.JalnorexLabel
    Friend WithEvents txtZeinukiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblAdditionalInfoInput As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents linBox1 As Framework.UI.JalnorexLine
End Class
