' Declares a private enum of default modes for this partial form class; no shown code here uses
' it.
Option Strict On
Option Explicit On

#Region "Imports"

Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst

#End Region

Partial Public Class frmZaiFtSharedImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数・変数定義"
    Private Enum ShohizeiKbnDefaultMode
        ''' <summary>
        ''' Set to -1 so it stays apart from the 0 to 2 values of the other modes.
        ''' </summary>
        none = -1
        KarikataOnly = 0
        KashikataOnly = 1
        KariKashi = 2
    End Enum
#End Region

#Region "共用日振画面編集処理"

#End Region

End Class
