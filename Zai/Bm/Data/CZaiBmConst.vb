''' <summary>
''' 部門管理の定数
''' </summary>
Public Class CZaiBmConst

    ''' <summary>全社計上する (the value of the whole-company flag when the row is printed)</summary>
    Public Const ZENSHAKEIJO_1 As Integer = 1

    ''' <summary>決算仕訳を含む (KessanShiwake as the output forms set it)</summary>
    Public Const KESSANSHIWAKE_1 As Integer = 1

End Class
