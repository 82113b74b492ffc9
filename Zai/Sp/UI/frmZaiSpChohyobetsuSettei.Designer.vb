Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmZaiSpChohyobetsuSettei
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    Friend WithEvents shtChohyoInyoKamoku1 As JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku2 As JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku3 As JalnorexSheetEx
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents shtKamoku As JalnorexSheetEx
    Friend WithEvents shtChohyoInyoKamoku5 As JalnorexSheetEx
End Class
