Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the cells of shtPrintYoyakuInput are laid out only in the designer's .resx entry
' "shtPrintYoyakuInput.Data", which the ElTabelle stand-in can't read. This gives the thirteen copy columns
' (SheetColumn.NumberOfCopy1-13, which Closing stores and frmZaiGtYoyakuRenzokuOutput.GetPrintYoyakuBusu reads
' as whole numbers) number cells, as narrow as the sheet's 790 pixels hold beside the report's name; Load heads them.
Partial Public Class frmZaiMsPrintYoyakuInput

    ''' <summary>部数の13列を数値セルにして始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For column As Integer = SheetColumn.NumberOfCopy1 To SheetColumn.NumberOfCopy13
            shtPrintYoyakuInput.Columns(column).Editor = New NumberEditor()
            shtPrintYoyakuInput.Columns(column).Width = 46
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
