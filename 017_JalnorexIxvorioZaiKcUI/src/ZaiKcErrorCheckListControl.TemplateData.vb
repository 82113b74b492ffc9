Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeErrorList is the designer's .resx entry
' "dgdShiwakeErrorList.Data", which the ElTabelle stand-in can't read. SetTemplate binds its eleven columns of
' two rows, the amount a number, in columns that fit the list's 975 pixels. The list has no column headers:
' SetHeight gives it 40 pixels a record and no more, and the screens head all their lists with one grid over
' them (dgdHeaderArea, LayOutHeading), in the words of the fields bound here (upper and lower row of each column).
Partial Public Class ZaiKcErrorCheckListControl

    ''' <summary>一覧の列見出し(SetTemplate が結ぶ項目の上段/下段)</summary>
    Friend Shared ReadOnly Captions() As String = {"伝票番号", "月", "日", "借方科目/補助", "科目名/補助名", "借方課税区分/税率",
                                                   "貸方科目/補助", "科目名/補助名", "貸方課税区分/税率", "金額", "摘要"}

    ''' <summary>列幅(一覧の幅975に収まり、見出しも同じ)</summary>
    Private Shared ReadOnly Widths() As Integer = {70, 30, 30, 90, 120, 100, 90, 120, 100, 100, 110}

    ''' <summary>一覧を見出しなしにし、金額を桁区切りで示します</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdShiwakeErrorList.ColumnHeaders.Visible = False
        Me.dgdShiwakeErrorList.Template.Cells(9, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        For i As Integer = 0 To Widths.Length - 1
            Me.dgdShiwakeErrorList.Columns(i).Width = Widths(i)
        Next
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>一覧の上の見出し(画面の dgdHeaderArea)を、一覧と同じ11列2行の1件に項目名を入れて作ります</summary>
    Friend Shared Sub LayOutHeading(ByVal heading As GrapeCity.Win.ElTabelle.MultiRowSheet)
        heading.Template.Cells.MaxColumns = Captions.Length
        heading.Template.Cells.MaxRows = 2
        heading.ColumnHeaders.Visible = False
        For i As Integer = 0 To Captions.Length - 1
            heading.Columns(i).Width = Widths(i)
            Dim words() As String = Captions(i).Split("/"c)
            For row As Integer = 0 To words.Length - 1
                heading(0, i, row).Text = words(row)
            Next
        Next
    End Sub

End Class
