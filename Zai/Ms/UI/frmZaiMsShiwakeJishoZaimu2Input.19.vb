' Declares the enumerations for this part of the input form, each mapping named cases to fixed
' integer values that the rest of the class can compare and store.
Option Explicit On 
Option Strict On

Imports Jalnorex.Tools
Imports Jalnorex.Tools.TExcel
Imports Framework.Other
Imports Infragistics.Win.UltraWinGrid
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.Data.ZaiKitteShuRuiMasterData
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.Data.ZaiShiharaiKbnMasterData

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

#Region "Declarations"

#Region "ShohizeiKbnDefaultMode"

    ''' <summary>
    ''' モード
    ''' </summary>
    Private Enum ShohizeiKbnDefaultMode
        KarikataOnly = 0
        KashikataOnly = 1
        KariKashi = 2
    End Enum

#End Region

#Region "FunctionType"

    ''' <summary>
    ''' ファンクション種別
    ''' </summary>
    Private Enum FunctionType
        ''' <summary>
        ''' Unshifted keys take 0 to 11 in key order, so each value is the key number minus one, for
        ''' example F3Key is 2.
        ''' </summary>
        F1Key = 0
        F2Key = 1
        F3Key = 2
        F4Key = 3
        F5Key = 4
        F6Key = 5
        F7Key = 6
        F8Key = 7
        F9Key = 8
        F10Key = 9
        F11Key = 10
        F12Key = 11

        ''' <summary>
        ''' Shifted keys continue at 12, so each SF value equals the matching F value plus 12, for
        ''' example SF3Key is 2 + 12 = 14.
        ''' </summary>
        SF1Key = 12
        SF2Key = 13
        SF3Key = 14
        SF4Key = 15
        SF5Key = 16
        SF6Key = 17
        SF7Key = 18
        SF8Key = 19
        SF9Key = 20
        SF10Key = 21
        SF11Key = 22
        SF12Key = 23
    End Enum

#End Region

#Region "ZeiBunriRow"

    ''' <summary>
    ''' 税分離行
    ''' </summary>
    Protected Enum ZeiBunriRow
        ''' <summary>
        ''' This enum is Protected, so derived forms can use it too, unlike the Private enums here.
        ''' </summary>
        ZeinukiRow = 0
        ZeigakuRow = 1
    End Enum

#End Region

#Region "InputAreaMode"

    ''' <summary>
    ''' 入力エリアモード
    ''' </summary>
    Private Enum InputAreaMode
        ''' <summary>
        ''' Numbering starts at 1, so an unassigned variable of this type holds 0 and matches no
        ''' member.
        ''' </summary>
        Add = 1
        Insert = 2
        Edit = 3
    End Enum

#End Region

#Region "CodeUpdateKbn"

    ''' <summary>
    ''' コード更新区分
    ''' </summary>
    Private Enum CodeUpdateKbn
        Other = 0
        Kamoku = 1
        Hojo = 2
        Bumon = 3
    End Enum

#End Region

#Region "ModifiedStateType"

    ''' <summary>
    ''' UnChange is 0, so a newly declared variable of this type starts as UnChange.
    ''' </summary>
    Private Enum ModifiedStateType
        UnChange = 0
        Added = 1
        Modified = 2
    End Enum

#End Region

#Region "Koushin"

    Private Enum Koushin
        Nashi = 0
        Ari = 1
        Delete = 2
        Cancel = 3
    End Enum

#End Region

    Private Enum SeikyuControlKbn
        None = 0
        Tokurei = 1
        MenzeiShiire = 2
    End Enum

#End Region

End Class
