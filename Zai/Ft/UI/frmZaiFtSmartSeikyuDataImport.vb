' Constructor gives the form matching FormID and Name values and selects the SmartSeikyuKanri
' shared-import service type.
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' スマート請求(売掛金入力)import
''' </summary>
Partial Public Class frmZaiFtSmartSeikyuDataImport

    Public Sub New()
       FormID = "frmZaiFtSmartSeikyuDataImport"
       Me.Name = "frmZaiFtSmartSeikyuDataImport"
       ' ServiceType comes from the shared-import constants.
       Me.ServiceType = Fw.Data.ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri
    End Sub
End Class
