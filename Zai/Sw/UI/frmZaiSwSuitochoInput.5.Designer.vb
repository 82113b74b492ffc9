Partial Public Class frmZaiSwSuitochoInput
    Inherits Global.Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    Private Enum KariKashiKbn As Integer
        Kari = 0
        Kashi = 1
    End Enum

    Private Enum NyuShukkinType As Integer
        Nyukin = 0
        Shukkin = 1
    End Enum
End Class
