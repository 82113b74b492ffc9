''' <summary>
''' 決算書出力の様式区分
''' </summary>
''' <remarks>
''' The values are those ZaiKsKessanshoShijiData.OutputShurui, ZenkiOutputKingaku and
''' KingakuTanni carry to the reports (ZaiKsConst.OutputShurui, ZenkioutputKbn, KingakuTanni).
''' </remarks>
Public Class ZaiKsOutputStyleData

    ''' <summary>
    ''' 出力種類
    ''' </summary>
    Public Enum KessanOutputTypeKbn
        ''' <summary>Ａ４</summary>
        A4 = 0
        ''' <summary>Ａ３</summary>
        A3 = 1
    End Enum

    ''' <summary>
    ''' 前期出力金額
    ''' </summary>
    Public Enum ZenkiOutputKingakuKbn
        ''' <summary>前期末</summary>
        ZenkiMatsu = 0
        ''' <summary>前期同月</summary>
        ZenkiDotsuki = 1
    End Enum

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    Public Enum KingakuOutputTanniKbn
        ''' <summary>円</summary>
        Yen = 0
        ''' <summary>千円</summary>
        SenYen = 1
    End Enum

End Class
