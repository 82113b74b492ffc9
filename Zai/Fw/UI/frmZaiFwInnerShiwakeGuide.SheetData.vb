' Written for this build: what the designer's sheet data of ShiwakeSheet (the .resx entry "ShiwakeSheet.Data", which
' the ElTabelle stand-in can't read) gave the voucher-count guide, as far as DisplayGuide names it: six columns (0 月数,
' 1 年月, 2 枚数, 3 削除 (shown by ShowDeleteCount), 4 年, 5 月; 0, 4 and 5 are the keys the 年月 column already shows)
' and one row per month slot, sixteen (the year's 12 months, the settlement month and the next year's first three).
Partial Public Class frmZaiFwInnerShiwakeGuide

    ''' <summary>仕訳枚数ガイドを6列16行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"月数", "年月", "枚数", "削除", "年", "月"}
        Me.ShiwakeSheet.MaxColumns = captions.Length
        Me.ShiwakeSheet.MaxRows = 16
        For i As Integer = 0 To captions.Length - 1
            Me.ShiwakeSheet.Columns(i).Caption = captions(i)
        Next
        For Each hidden As Integer In {0, 4, 5}
            Me.ShiwakeSheet.Columns(hidden).Hidden = True
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
