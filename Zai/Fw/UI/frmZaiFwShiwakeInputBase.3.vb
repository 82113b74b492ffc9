Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Common.Utility
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI


Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "サブフォームを保持するフィールド"

#End Region

End Class
