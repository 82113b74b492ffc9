' Written for this build: what the designer's sheet data of shtChoseiKamokuList (the .resx entry
' "shtChoseiKamokuList.Data", which the ElTabelle stand-in can't read) gave the list, as far as the
' screen's code names it: five columns, code (ColCode 0), account (1), amount (ColKingaku 2), remarks
' (3) and the CF total target (ColCfKamokuShukeiSaki 4). With the stand-in's single column the amount
' cell could not be made active (SetSheet .vb:581), so no amount could be entered.
Partial Public Class frmZaiCfChoseiInput

    ''' <summary>調整科目一覧シートを5列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtChoseiKamokuList.MaxColumns = ColCfKamokuShukeiSaki + 1
        MyBase.OnLoad(e)
    End Sub

End Class
