' Declares private enumerations for the partial ZaiGtMotochoLogic class, giving fixed integer
' codes for processing type, slip movement, output account range, output method and data item
' kind.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "列挙体の定義"
    ''' <summary>
    ''' 処理区分
    ''' </summary>
    Private Enum ShoriKbn
        '処理区分 （1：元帳 2：補助簿 3：部門元帳 4：部門補助簿） 
        Motocho = 1
        HojoBo = 2
        Bumon = 3
        BumonHojo = 4
    End Enum

    ''' <summary>
    ''' 伝票移動区分
    ''' </summary>
    Private Enum DenpyoMoveKbn

        ''' <summary>
        ''' Delete is 0 and Nashi starts at 1, so an unassigned DenpyoMoveKbn variable defaults to
        ''' Delete, not Nashi.
        ''' </summary>
        Delete = 0
        Nashi = 1
        Before = 2
        After = 3
    End Enum

    ''' <summary>
    ''' 出力範囲指定区分
    ''' </summary>
    Private Enum OutputKamokuKbn
        All = 0
        HanniShitei = 1
        KamokuShitei = 2
    End Enum

    ''' <summary>
    ''' 出力処理区分
    ''' </summary>
    Private Enum OutputshoriKbn
        ''' <summary>
        ''' Values start at 1, so an unassigned OutputshoriKbn holds 0, which matches no member.
        ''' </summary>
        Gamen = 1
        Chohyo = 2
        Chohyo_Suitocho = 3
        CSV = 4
    End Enum

    ''' <summary>
    ''' データ区分
    ''' </summary>
    Private Enum DataKbn
        ''' <summary>
        ''' These members have no explicit values, so they number 0 to 7 in declaration order. Kazei
        ''' is 7, and inserting or reordering members shifts every later value.
        ''' </summary>
        KamokuCode
        Yoso
        KariKashi
        BSPLKbn
        ShukeiSeifu
        GokeiTenki
        kamokuNaibuID
        Kazei
    End Enum

#End Region

End Class
