' Written for this build: what the designer's sheet data of shtShiwakeKakuteiTsuki (the .resx entry the
' ElTabelle stand-in can't read) gave the sheet: one row per month slot, sixteen in all (the year's
' 12 months, the settlement month and the next year's first three; Load's "Sixteen slots, one per sheet
' row", SetData/GetData rows 0-15), and two check columns, the office's (0) and the client's (1), check boxes
' whose values are the CheckON/CheckOFF the code reads and writes (1/0); the months are the row headers' captions
' SetData gives. Column 1's heading is the one Load gives it in cloud mode.
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiSpShiwakeKakuteiTsukiSettei

    ''' <summary>確定月シートを16行2列で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtShiwakeKakuteiTsuki.MaxRows = 16
        Me.shtShiwakeKakuteiTsuki.MaxColumns = 2
        Dim captions() As String = {"確定月", "顧問先の確定月"}
        For i As Integer = 0 To 1
            Me.shtShiwakeKakuteiTsuki.Columns(i).Editor = New CheckBoxEditor() With {.TrueValue = CheckON, .FalseValue = CheckOFF}
            Me.shtShiwakeKakuteiTsuki.Columns(i).Caption = captions(i)
            Me.shtShiwakeKakuteiTsuki.Columns(i).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            Me.shtShiwakeKakuteiTsuki.Columns(i).Width = 64
        Next
        MyBase.OnHandleCreated(e)
    End Sub

End Class
