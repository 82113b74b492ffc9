''' <summary>
''' The tax classes (M_ZaiKazeiKbn.KazeiKbn) on whose journal lines an imported tax amount may be set
''' (019 frmZaiSpShiwakeDataImport): taxable sales 10 and taxable purchases 40 as the tax class master
''' numbers them, and the return of consideration on taxable purchases 41 (KazeiKbnShurui.FutSiwake2Zei).
''' </summary>
Public Enum PostCheckedKazeiKamotsuKbn As Integer
    KazeiUriageKamotsu = 10
    KazeiShireKamotsu = 40
    TaikanoHenkanKamotsu = 41
End Enum
