Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Zai.Fw.UI.frmZaiFwShiwakeInputBase


End Class
