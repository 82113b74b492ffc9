Partial Class frmZaiFwShiwakeGuide
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase

End Class
