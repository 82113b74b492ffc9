' Sets up the shared import form so that it runs with the BillOne service type, keeping its own
' form ID and name.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiFtBillOneFileImport
    Inherits frmZaiFtSharedImport

#Region "Constructor"
    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        Me.FormID = "frmZaiFtBillOneFileImport"
        Me.Name = "frmZaiFtBillOneFileImport"
        ' The inherited import behaviour is chosen by ServiceType rather than by anything
        ' overridden in this class.
        ServiceType = ZaiFwConst.SharedImport.ServiceType.BillOne
    End Sub
#End Region
End Class
