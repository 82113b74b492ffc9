Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別残高連月表の帳票出力クラス (05-37's print screen frmZaiBmZandakaOutput asks for it by name, 連月表): each
''' department's lines, the twelve months' balances and the settlement's, under the fiscal year and the unit.
''' </summary>
Public Class ZaiBmZandakaRengetsuOutputEdit
    Inherits ZaiBmPlainOutputEdit

    Public Sub New()
        MyBase.New("部門別残高連月表", MonthColumns("Zandaka").Concat({New PlainColumn("決算", "KessanZandaka", 0.8!, "#,##0")}).ToArray())
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiBmZandakaRengetsuOutputResultData).BumonZandakaRengetsuMeisaiDs.C_ZaiBumonZandakaRengetsuMeisai
    End Function

    Protected Overrides Function Caption(ByVal customize As Object, ByVal index As Integer) As String
        Return MonthCaption(CType(customize, ZaiBmZandakaRengetsuOutputResultData).BumonZandakaRengetsuHeaderDs.C_ZaiBumonZandakaRengetsuHeader(0), index, MyBase.Caption(customize, index))
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiBmZandakaRengetsuOutputResultData).BumonZandakaRengetsuHeaderDs.C_ZaiBumonZandakaRengetsuHeader(0)
            Return String.Format("{0}{1,2}年度  単位 {2}", .Gengo, .Nen, .Tanni)
        End With
    End Function

End Class
