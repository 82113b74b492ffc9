Partial Public Class ZaiSpZeiritsuSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    Friend WithEvents txtNationalTexRate7 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate8 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate5 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNationalTexRate6 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lineFocus1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineFocus8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblGYMD As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlDisplay1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay3 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay4 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay5 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay6 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay7 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlDisplay8 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblReducedTax1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblReducedTax8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
End Class
