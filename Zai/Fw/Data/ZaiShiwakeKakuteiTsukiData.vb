Partial Public Class ZaiShiwakeKakuteiTsukiData

End Class
