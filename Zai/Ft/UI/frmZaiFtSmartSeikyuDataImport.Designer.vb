Partial Public Class frmZaiFtSmartSeikyuDataImport
    Inherits frmZaiFtSharedImport

End Class
