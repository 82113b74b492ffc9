Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeErrorList is the designer's .resx entry
' "dgdShiwakeErrorList.Data", which the ElTabelle stand-in can't read (without it the list bound every column of
' the data, JimushoID, NaibuID, SerialNumber, DeleteKbn and on). This gives the cells the control's code reads and
' writes, two rows a voucher in the list's 975 pixels: the tick (0, 0) that a click or Space turns and
' GetSelectedSerialNumber reads, a check box its own click leaves alone (the list's CellClick turns it, on any cell of
' the voucher); the note (1, 1) and the mark (2, 1) whose list editors SetGridData sets;
' the month (3) and day (4) and the debit and credit names (6, 9) that SetGridData writes; and the voucher's fields
' bound by name around them, as the journal lists show a voucher: its number, each side's account and sub-account code
' and name and its tax class over its rate, the amount (a number) and the summary. The list has no column headers
' (SetHeight gives it 40 pixels a voucher); the screen heads all the sections with one grid over them (LayOutHeading).
Partial Public Class ZaiSwShiwakeCheckListControl

    ''' <summary>一覧の列見出し(上段/下段)</summary>
    Private Shared ReadOnly Captions() As String = {"削除", "伝票番号/付箋", "/済", "月", "日", "借方科目/補助", "科目名/補助名", "借方課税区分/税率",
                                                   "貸方科目/補助", "科目名/補助名", "貸方課税区分/税率", "金額", "摘要"}

    ''' <summary>列幅(一覧の幅975に収まり、見出しも同じ)</summary>
    Private Shared ReadOnly Widths() As Integer = {30, 50, 25, 25, 25, 70, 120, 100, 70, 120, 100, 100, 130}

    ''' <summary>一覧のテンプレートを13列2行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim template As GrapeCity.Win.ElTabelle.Template = Me.dgdShiwakeErrorList.Template
        template.Cells(0, 0).Editor = New CheckBoxEditor()
        template.Cells(0, 0).Lock = True
        template.Cells(1, 0).DataField = "DenpyoNumber"
        template.Cells(1, 1).DataField = "FusenColorKbn"
        template.Cells(5, 0).DataField = "KariKamokuCode"
        template.Cells(5, 1).DataField = "KariHojoCode"
        template.Cells(6, 1).DataField = "KariHojoHyojiName"
        template.Cells(7, 0).DataField = "KariJodanInputKazeiKbnName"
        template.Cells(7, 1).DataField = "KariGedanZeiritsuKbnName"
        template.Cells(8, 0).DataField = "KashiKamokuCode"
        template.Cells(8, 1).DataField = "KashiHojoCode"
        template.Cells(9, 1).DataField = "KashiHojoHyojiName"
        template.Cells(10, 0).DataField = "KashiJodanInputKazeiKbnName"
        template.Cells(10, 1).DataField = "KashiGedanZeiritsuKbnName"
        template.Cells(11, 0).DataField = "Kingaku"
        template.Cells(11, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        template.Cells(12, 0).DataField = "Tekiyo"
        Me.dgdShiwakeErrorList.Template = template
        Me.dgdShiwakeErrorList.ColumnHeaders.Visible = False
        For i As Integer = 0 To Widths.Length - 1
            Me.dgdShiwakeErrorList.Columns(i).Width = Widths(i)
        Next
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>一覧の上の見出し(画面の dgdHeaderArea)を、一覧と同じ13列2行の1件に項目名を入れて作ります</summary>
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
