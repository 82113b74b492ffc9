Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別予算一覧表の帳票出力クラス (05-36's print screen frmZaiBmYosanOutput asks for it by name): each department's
''' budget lines, the twelve months and the year, under the fiscal year and the unit.
''' </summary>
Public Class ZaiBmYosanOutputEdit
    Inherits ZaiBmPlainOutputEdit

    Public Sub New()
        MyBase.New("部門別予算一覧表", MonthColumns("YosanGaku").Concat({New PlainColumn("年間予算", "NenYosanGaku", 0.8!, "#,##0")}).ToArray())
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiBmYosanOutputResultData).BumonYosanMeisaiDs.C_ZaiBumonYosanMeisai
    End Function

    Protected Overrides Function Caption(ByVal customize As Object, ByVal index As Integer) As String
        Return MonthCaption(CType(customize, ZaiBmYosanOutputResultData).BumonYosanHeaderDs.C_ZaiBumonYosanHeader(0), index, MyBase.Caption(customize, index))
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiBmYosanOutputResultData).BumonYosanHeaderDs.C_ZaiBumonYosanHeader(0)
            Return String.Format("{0}{1,2}年度  単位 {2}", .Gengo, .Nen, .Tanni)
        End With
    End Function

End Class
