' 仕訳入力の基底(frmZaiSwShiwakeInputBase.8.vb の消費税検討情報チェック)が読むオプションライセンスの番号と状態。
' どの部品にもないので 083 に置く。この版の GetOptionLicense(054)の枠は 0～5 で、名前の 12 は枠の外になるため、
' 番号はどのオプションにも当たらない枠 0(常に 0 = 無効)とする。このチェックはここでは通らない。
Public Class ZaiFwUserContext

    ''' <summary>オプションライセンスの番号(OptionLicense の添字)</summary>
    Public Enum Licence
        ''' <summary>消費税内部検討チェック</summary>
        Zai_12_ShohizeiNaibuKentoCheck = 0
    End Enum

    ''' <summary>オプションライセンスの状態(ほかの呼び出し元と同じく 1 が有効)</summary>
    Public Enum LicenseStatus
        Valid = 1
    End Enum

End Class
