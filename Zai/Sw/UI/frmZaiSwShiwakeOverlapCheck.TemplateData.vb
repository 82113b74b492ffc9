' Written for this build: the template of dgdHeaderArea is the designer's .resx entry "dgdHeaderArea.Data",
' which the ElTabelle stand-in can't read. The grid is the heading over the sections of repeating vouchers (no code
' reads it): the thirteen columns of two rows that each section's list shows (ZaiSwShiwakeCheckListControl.LayOutHeading).
Partial Public Class frmZaiSwShiwakeOverlapCheck

    ''' <summary>重複仕訳一覧の見出しを13列2行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ZaiSwShiwakeCheckListControl.LayOutHeading(Me.dgdHeaderArea)
        MyBase.OnLoad(e)
    End Sub

End Class
