' Written for this build: the template of dgdCmmKomonsakiBumonInfo is the designer's .resx entry
' "dgdCmmKomonsakiBumonInfo.Data", which the ElTabelle stand-in can't read. This gives the plainest
' template the screen's own code reads: one row of five cells, the department code in cell 0 (SaveData
' finds the department row by it as BumonCode), the business kind in cell 3 (ColumnJigyoKbnIndex,
' SaveData writes it back as JigyoKbn; InitCmmKomonsakiBumonInfoTemplate gives it its combo) and the
' kind's name in cell 4 (SetJigyoName). Cells 1 and 2 stay unbound: which columns they show is in no code.
Partial Public Class frmZaiMsBumonJigyoKbnInput

    ''' <summary>部門一覧のテンプレートを1行5列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdCmmKomonsakiBumonInfo.Template.Cells(0, 0).DataField = "BumonCode"
        Me.dgdCmmKomonsakiBumonInfo.Template.Cells(ColumnJigyoKbnIndex, 0).DataField = "JigyoKbn"
        Me.dgdCmmKomonsakiBumonInfo.Template.Cells.MaxColumns = ColumnJigyoKbnIndex + 2
        MyBase.OnLoad(e)
    End Sub

End Class
