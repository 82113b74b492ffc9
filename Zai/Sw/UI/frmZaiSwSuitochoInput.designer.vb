Partial Class frmZaiSwSuitochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    Friend WithEvents dgdShiwakeDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents uclKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
    Friend WithEvents txtKamokuHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Friend WithEvents txtHojoHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlInputArea As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblDenpyoDateDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNaibuTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuchoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents linLockIcon As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents chkNaibuTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents linKakuninMarkBottom As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkTop As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkRight As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linKakuninMarkLeft As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents uclKakuninMark As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor
    Friend WithEvents uclFusen As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwClipNoteButton
    Friend WithEvents lblDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoDateDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDenpyoDateMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDenpyoDateMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKakuchoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMark As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linNaibuTorihikiKbnBox As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDeleteKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtDeleteKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKessanKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
End Class
