Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiPjInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

End Class
