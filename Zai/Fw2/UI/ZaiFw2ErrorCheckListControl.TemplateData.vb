Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the templates of dgdShiwakeErrorList and dgdNoDataMessage are the designer's .resx entries
' "dgdShiwakeErrorList.Data" and "dgdNoDataMessage.Data" (the Kc, Sh and Sw lists built on this control name the same
' entries in their own .resx), which the ElTabelle stand-in can't read. The no-data grid, which a list shows in place of
' its records when it has none, holds the words the printed error lists give that case (067 ZaiKcErrorCheckListOutputEdit
' and ZaiKcShohizeiErrorListOutputEdit, lblGaito). The Kc and Sh lists show a voucher in the same eleven columns of two
' rows, the amount a number, in columns that fit the list's 975 pixels (LayOutList). The list has no column headers: it
' gives 40 pixels a record and no more, and the screens head all their lists with one grid over them (dgdHeaderArea,
' LayOutListHeading), in the words of the fields the lists bind (upper and lower row of each column).
Partial Public Class ZaiFw2ErrorCheckListControl

    ''' <summary>データなしの言葉(印刷するエラーリストの該当なしの言葉)</summary>
    Private Const NoDataMessage As String = "該当データはありません。"

    ''' <summary>一覧の列見出し(一覧が結ぶ項目の上段/下段)</summary>
    Private Shared ReadOnly ListCaptions() As String = {"伝票番号", "月", "日", "借方科目/補助", "科目名/補助名", "借方課税区分/税率",
                                                       "貸方科目/補助", "科目名/補助名", "貸方課税区分/税率", "金額", "摘要"}

    ''' <summary>列幅(一覧の幅975に収まり、見出しも同じ)</summary>
    Private Shared ReadOnly ListWidths() As Integer = {70, 30, 30, 90, 120, 100, 90, 120, 100, 100, 110}

    ''' <summary>データなしのシートを、見出しなしの1列に言葉を入れて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdNoDataMessage.ColumnHeaders.Visible = False
        Me.dgdNoDataMessage.Template.Cells.MaxColumns = 1
        Me.dgdNoDataMessage.Columns(0).Width = ListWidths.Sum()
        Me.dgdNoDataMessage(0, 0, 0).Text = NoDataMessage
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>一覧を見出しなしにし、金額を桁区切りで示し、列幅を揃えます</summary>
    Protected Sub LayOutList()
        Me.dgdShiwakeErrorList.ColumnHeaders.Visible = False
        Me.dgdShiwakeErrorList.Template.Cells(9, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        For i As Integer = 0 To ListWidths.Length - 1
            Me.dgdShiwakeErrorList.Columns(i).Width = ListWidths(i)
        Next
    End Sub

    ''' <summary>一覧の上の見出し(画面の dgdHeaderArea)を、一覧と同じ11列2行の1件に項目名を入れて作ります</summary>
    Public Shared Sub LayOutListHeading(ByVal heading As GrapeCity.Win.ElTabelle.MultiRowSheet)
        heading.Template.Cells.MaxColumns = ListCaptions.Length
        heading.Template.Cells.MaxRows = 2
        heading.ColumnHeaders.Visible = False
        For i As Integer = 0 To ListCaptions.Length - 1
            heading.Columns(i).Width = ListWidths(i)
            Dim words() As String = ListCaptions(i).Split("/"c)
            For row As Integer = 0 To words.Length - 1
                heading(0, i, row).Text = words(row)
            Next
        Next
    End Sub

End Class
