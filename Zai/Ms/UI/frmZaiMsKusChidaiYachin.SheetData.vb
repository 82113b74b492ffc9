Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the layout of shtChidaiYachin is the designer's .resx entry "shtChidaiYachin.Data", which the
' ElTabelle stand-in can't read. This gives the plainest layout the control's own code reads: two rows a sub-account (the
' template pair its Load and SetData copy) and the eleven columns SheetColumn numbers: code, name, the property's address,
' the landlord's name over its address, the period's era (the combo its Load makes), year and month (number cells whose
' limits AdjustDate sets), the start on the upper row over the end on the lower, and the summary, headed in the words of the
' code's comments and of the workbook the statement prints to (070 ZaiMsKakuchoHojoOutputEdit). Columns 4, 7 and 9, which
' the code steps over and neither reads nor writes, stay hidden. Code, name, the property's address and the summary, which
' SetData and GetData hold on the upper row only, are each one cell merged over the pair (SetData's copy carries it on).
Partial Public Class frmZaiMsKusChidaiYachin

    ''' <summary>地代家賃シートを2行1明細・11列(見出し・幅・年月の数値セル)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtChidaiYachin.MaxRows = 2
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtChidaiYachin, {"コード", "科目・補助科目名", "物件の所在地", "貸主の名称・所在地", "", "支払対象期間(自)・(至)", "年", "", "月", "", "摘要"}, {60, 130, 180, 180, 0, 150, 40, 0, 40, 0, 150},
                                             {SheetColumn.Code, SheetColumn.Name, SheetColumn.BukkenAddress, SheetColumn.Tekiyo})
        Me.shtChidaiYachin.Columns(SheetColumn.TaishoKikanY).Editor = New NumberEditor()
        Me.shtChidaiYachin.Columns(SheetColumn.TaishoKikanM).Editor = New NumberEditor()
        MyBase.OnLoad(e)
        ' the era list Load makes holds, as each era cell's value, the index of its item (KeyDown stores 0 to 4 for 1 to 5)
        Dim eraList As SuperiorComboEditor = TryCast(Me.shtChidaiYachin(SheetColumn.TaishoKikanG, 0).Editor, SuperiorComboEditor)
        If eraList IsNot Nothing Then eraList.ValueAsIndex = True
    End Sub

End Class
