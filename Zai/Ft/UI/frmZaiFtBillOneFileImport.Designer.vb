Imports Jalnorex.Ixvorio.Framework.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtBillOneFileImport
    Inherits frmZaiFtSharedImport

End Class
