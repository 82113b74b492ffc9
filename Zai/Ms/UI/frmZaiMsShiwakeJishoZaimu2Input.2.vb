Option Explicit On
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region "変数宣言"

#Region "コントロール"

#Region "貸方"
#End Region

#Region "借方"
#End Region

#End Region

#End Region

#Region "コントロール制御"

#Region "貸方"
#End Region

#Region "借方"
#End Region

#End Region

End Class
