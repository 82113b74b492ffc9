Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region " 消費税処理に使用する定数 "

    ''' <summary>
    ''' 消費税区分初期値設定モード
    ''' </summary>
    Protected Enum ShohizeiKbnDefaultMode As Integer
        ''' <summary>
        ''' 借方消費税のみ
        ''' </summary>
        KarikataOnly = 0

        ''' <summary>
        ''' 貸方消費税のみ
        ''' </summary>
        KashikataOnly = 1

        ''' <summary>
        ''' 借方貸方消費税
        ''' </summary>
        KariKashi = 2
    End Enum

#End Region

End Class
