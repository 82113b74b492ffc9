' Written for this build: what the designer's sheet data of the five mapping sheets (the .resx entries
' "shtTaishaku.Data", "shtSoneki.Data", "shtSeizo.Data", "shtKabunushi.Data", "shtChuki.Data", which the ElTabelle
' stand-in can't read) gave them, as far as the screen's code names it (.5.vb SetKessanshoData): six columns, the line's
' code (0), its name (1), its amount (2; the notes' contents), the e-Tax account's name (3), its industry (4) and its
' input number (5), the two the user types.
Partial Public Class frmZaiKsCSVKessanshoMappingInput

    ''' <summary>対応付けシートを6列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim widths() As Integer = {45, 150, 90, 150, 40, 45}
        For Each sheet As Framework.UI.JalnorexSheetEx In {shtTaishaku, shtSoneki, shtSeizo, shtKabunushi, shtChuki}
            Dim captions() As String = {"コード", "科目名", If(sheet Is shtChuki, "内容", "金額"), "e-Tax勘定科目", "業種", "番号"}
            sheet.MaxColumns = captions.Length
            For column As Integer = 0 To captions.Length - 1
                sheet.ColumnHeaders(column, 0).Caption = captions(column)
                sheet.Columns(column).Width = widths(column)
            Next
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
