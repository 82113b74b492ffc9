Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiSwSuitochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase


    Friend WithEvents lblGenzaiZandaka As JalnorexLabel
    Friend WithEvents txtGenzaiZandaka As JalnorexNumericEditor
    Friend WithEvents lblAitekata As JalnorexLabel
    Friend WithEvents lblAitekataInputKbn As JalnorexLabel
    Friend WithEvents lblAitekataBumon As JalnorexLabel
    Friend WithEvents lblAitekataSeikyuKbn As JalnorexLabel
    Friend WithEvents lblAitekataKazeiKbn As JalnorexLabel
    Friend WithEvents lblAitekataZeiritsuKbn As JalnorexLabel
    Friend WithEvents vsbDenpyoIchiran As JalnorexScrollBar
    Friend WithEvents linAite As JalnorexLine
    Friend WithEvents lblChobo As JalnorexLabel
    Friend WithEvents lblChoboHaihun As JalnorexLabel
    Friend WithEvents linChobo As JalnorexLine
    Friend WithEvents uclBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
    Friend WithEvents lblAdditionalInfo As JalnorexLabel
    Friend WithEvents lblAdditionalInfoInput As JalnorexLabel
    Friend WithEvents txtZeinukiKingaku As JalnorexNumericEditor
    Friend WithEvents txtShohizeiKbn As JalnorexTextEditor
    Friend WithEvents txtShohizeigaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
    Friend WithEvents linShohizeigakuBottom As JalnorexLine
    Friend WithEvents lblShohizeigaku As JalnorexLabel
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents linBox1 As JalnorexLine
End Class
