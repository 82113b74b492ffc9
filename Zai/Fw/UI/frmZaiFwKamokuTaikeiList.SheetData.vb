' Written for this build: the layout of shtKamokuList is the designer's .resx entry "shtKamokuList.Data", which the
' ElTabelle stand-in can't read. This gives the plainest layout the list's own code reads and writes (SheetDisp and
' the moves): seven columns, the use check (0; Load shows it only from the common master menu), the display number
' (1), the account system's name (2), its number of accounts (3), 法人/個人 (4), the business kind (5; Load sets its
' width) and its NaibuID (6, hidden: the key the code reads back); SheetDisp sets the rows.
Partial Public Class frmZaiFwKamokuTaikeiList

    ''' <summary>科目体系一覧を7列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"使用", "番号", "科目体系名", "使用科目数", "法人・個人区分", "業種区分", "NaibuID"}
        Dim widths() As Integer = {40, 50, 250, 80, 95, 95, 0}
        Me.shtKamokuList.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.shtKamokuList.Columns(i).Caption = captions(i)
            Me.shtKamokuList.Columns(i).Width = widths(i)
        Next
        Me.shtKamokuList.Columns(6).Hidden = True
        MyBase.OnLoad(e)
    End Sub

End Class
