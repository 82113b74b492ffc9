' Written for this build: what the designer's sheet data of shtChoseiKamokuList (the .resx entry
' "shtChoseiKamokuList.Data", which the ElTabelle stand-in can't read) gave the list, as far as the
' screen's code names it: five columns, code (ColCode 0), account (1), amount (ColKingaku 2), remarks
' (3) and the CF total target (ColCfKamokuShukeiSaki 4), headed with the words of their constants' comments.
' With the stand-in's single column the amount cell could not be made active (SetSheet .vb:581), so no amount
' could be entered.
Partial Public Class frmZaiCfChoseiInput

    ''' <summary>調整科目一覧シートを5列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtChoseiKamokuList.MaxColumns = ColCfKamokuShukeiSaki + 1
        Dim captions() As String = {"コード", "調整科目", "金額", "備考", "CF科目集計先"}
        Dim widths() As Integer = {60, 220, 130, 260, 200}
        For column As Integer = 0 To ColCfKamokuShukeiSaki
            Me.shtChoseiKamokuList.ColumnHeaders(column, 0).Caption = captions(column)
            Me.shtChoseiKamokuList.Columns(column).Width = widths(column)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
