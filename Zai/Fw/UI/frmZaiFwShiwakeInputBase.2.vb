Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Gimo.Fw.Data
Imports Jalnorex.Ixvorio.Shikkoku.Fw.Data

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits FormBase

#Region "フィールド"
#End Region

End Class
