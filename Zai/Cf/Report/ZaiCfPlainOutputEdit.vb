''' <summary>
''' Written for this build: the page the cash-flow print screens' report edits that stand in no part share
''' (ZaiCfKeisanshoOutputEdit, ZaiCfUchiwakehyoOutputEdit, ZaiCf3kiHikakuCFKeisanshoOutputEdit,
''' ZaiCfZaimuKamokuInyoKakuninHyoOutputEdit; 048's print screens ask for them by name for preview, print and PDF):
''' the plain page of Fw.Report.ZaiFwPlainOutputEdit, as their sibling ZaiCfGenkinDotobutsuNaiyoOutputEdit, in the
''' cash-flow category.
''' </summary>
Public MustInherit Class ZaiCfPlainOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Protected Sub New(ByVal title As String, ByVal columns As PlainColumn())
        MyBase.New(title, columns, Fw.Data.ZaiFwConst.Category.Cf, 7.0!)
    End Sub

End Class
