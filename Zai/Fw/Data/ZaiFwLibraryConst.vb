''' <summary>
''' Codes the report layout settings (019 frmZaiSpChohyobetsuSettei) share. They stand in Zai.Fw.Data:
''' a namespace Zai.Fw.Library would hide Framework.Library from the files under Zai.Fw that write
''' Library.NullReplace.
''' </summary>
Public Module ZaiFwLibraryConst

    ''' <summary>
    ''' KousinKbn of the quoted-account rows: 1 修正, 2 削除, 3 追加.
    ''' </summary>
    Public Const KOUSIN_KBN_UPDATE As Integer = 1
    Public Const KOUSIN_KBN_DELETE As Integer = 2
    Public Const KOUSIN_KBN_INSERT As Integer = 3

    ''' <summary>
    ''' NameKakkoKbn of M_ZaiChohyoOrder: 0 none, 1 【】, 2 〔〕, 3 （）.
    ''' </summary>
    Public Enum NAME_KAKKO_KBN As Integer
        NONE = 0
        AKAKAKKO = 1
        SYOKAKKO = 2
        MARUKAKKO = 3
    End Enum

    ''' <summary>
    ''' The report numbers whose lines take their fixed name from another name field (the cash
    ''' disbursement and receipts books). Numbers 101-104: none of the module's reports has them,
    ''' so every report takes the default name field.
    ''' </summary>
    Public Enum ChohyoNumberList As Integer
        ZaiShishutsuchoChokka = 101
        ZaiShishutsuchoChokkaShishutsutenKobetsu = 102
        ZaiShishutsuchoChokkaShishutsutenShokei = 103
        ZaiShunyubailiKanri = 104
    End Enum

End Module
