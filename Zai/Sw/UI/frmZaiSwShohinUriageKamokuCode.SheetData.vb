' Written for this build: the layout of shtKamokuList is the designer's .resx entry "shtKamokuList.Data", which the
' ElTabelle stand-in can't read (one narrow unheaded column). This gives it the four columns the dialog's code reads
' and writes (ColIndexKamokuCode 0 .. ColIndexKamokuNaibuID 3): the sales account's code, which the user types or
' takes from the account guide, and its name, which AllLeave writes when the code is left (not entered: its LeaveCell
' check takes the active cell as a code); the code as text and the internal ID, which SetDataHolder keeps, not shown.
Partial Public Class frmZaiSwShohinUriageKamokuCode

    ''' <summary>科目一覧シートをコード・科目名(表示のみ)と隠れた2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuList.MaxColumns = ColIndexKamokuNaibuID + 1
        Me.shtKamokuList.Columns(ColIndexKamokuCode).Caption = "コード"
        Me.shtKamokuList.Columns(ColIndexKamokuCode).Width = 50
        Me.shtKamokuList.Columns(ColIndexHyojiName).Caption = "勘定科目名称"
        Me.shtKamokuList.Columns(ColIndexHyojiName).Width = 125
        Me.shtKamokuList.Columns(ColIndexHyojiName).CanActivate = False
        Me.shtKamokuList.Columns(ColIndexKamokuCodeChar).Hidden = True
        Me.shtKamokuList.Columns(ColIndexKamokuNaibuID).Hidden = True
        MyBase.OnLoad(e)
    End Sub

End Class
