' Written for this build: what the designer's sheet data of shtShiwakeKakuteiTsuki (the .resx entry the
' ElTabelle stand-in can't read) gave the sheet: one row per month slot, sixteen in all (the year's
' 12 months, the settlement month and the next year's first three; Load's "Sixteen slots, one per sheet
' row", SetData/GetData rows 0-15), and two check columns, the office's (0) and the client's (1).
Partial Public Class frmZaiSpShiwakeKakuteiTsukiSettei

    ''' <summary>確定月シートを16行2列で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtShiwakeKakuteiTsuki.MaxRows = 16
        Me.shtShiwakeKakuteiTsuki.MaxColumns = 2
        MyBase.OnHandleCreated(e)
    End Sub

End Class
