Partial Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    Friend WithEvents txtKariRuikei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTaishakuSagaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTaishakuSagaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiRuikei As Framework.UI.JalnorexLabel
    Friend WithEvents txtKashiRuikei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents btnRowAffirmation As Framework.UI.JalnorexButton
    Friend WithEvents btnPrevDenpyo As Framework.UI.JalnorexButton
    Friend WithEvents btnNextDenpyo As Framework.UI.JalnorexButton
    Friend WithEvents btnDenpyoAdd As Framework.UI.JalnorexButton
    Friend WithEvents btnDenpyoDelete As Framework.UI.JalnorexButton
    Friend WithEvents uclShoriSettei As Zai.Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents lblKessan As Framework.UI.JalnorexLabel
    Friend WithEvents lblTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents lblDay As Framework.UI.JalnorexLabel
    Friend WithEvents txtTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblDeleteDenpyoKbn As Framework.UI.JalnorexLabel
    Friend WithEvents linDate1 As Framework.UI.JalnorexLine
    Friend WithEvents linDate2 As Framework.UI.JalnorexLine
    Friend WithEvents vsbDenpyoIchiran As Framework.UI.JalnorexScrollBar
    Friend WithEvents dgdDenpyoList As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblAdditionalInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblAdditionalInfoInput As Framework.UI.JalnorexLabel
    Friend WithEvents linBox1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents txtZeinukiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclBaseFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents txtKessan As Framework.UI.JalnorexTextEditor
End Class
