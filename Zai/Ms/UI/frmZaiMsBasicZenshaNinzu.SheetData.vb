' Written for this build: what the designer's sheet data of shtZenshaNinzu (the .resx entry
' "shtZenshaNinzu.Data", which the ElTabelle stand-in can't read) gave the headcount sheet, as far as the
' page's code names it: thirteen month rows (Tsuki1-13; SetshtZenshaNinzu heads them with the months)
' and four columns, the headcounts of SetteiKbn 0-2 (Yakuin, Eigyo, Seizo) and their total (column 3).
Partial Public Class frmZaiMsBasicZenshaNinzu

    ''' <summary>全社人数シートを13行・4列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtZenshaNinzu.MaxRows = 13
        Dim captions() As String = {"役員人数（人）", "営業人数（人）", "製造人数（人）", "合計（人）"}
        Me.shtZenshaNinzu.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.shtZenshaNinzu.Columns(i).Caption = captions(i)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
