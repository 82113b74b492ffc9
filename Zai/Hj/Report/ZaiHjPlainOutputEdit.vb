''' <summary>
''' Written for this build: the page the sub-account print screens' report edits that stand in no part share
''' (ZaiHjShukeiOutputEdit, ZaiHjRengetsuHasseiZanOutputEdit, ZaiHjRengetsuKariKashiOutputEdit; 056's print screens
''' ask for them by name for preview, print and PDF): the plain page of Fw.Report.ZaiFwPlainOutputEdit, as 050's
''' cash-flow edits, in the sub-account report category.
''' </summary>
Public MustInherit Class ZaiHjPlainOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Protected Sub New(ByVal title As String, ByVal columns As PlainColumn())
        MyBase.New(title, columns, Fw.Data.ZaiFwConst.Category.HjReport, 9.0!)
    End Sub

End Class
