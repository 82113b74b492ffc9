Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region " Controls "

#Region " Private "

#End Region

#Region " Friend "

#End Region

#End Region


End Class
