' Written for this build: the template of dgdHeaderArea is the designer's .resx entry "dgdHeaderArea.Data",
' which the ElTabelle stand-in can't read. The grid is the heading over the error sections (no code reads
' it): the eleven columns of two rows that each section's list binds (ZaiFw2ErrorCheckListControl.LayOutListHeading).
Partial Public Class frmZaiKcShohizeiErrorList

    ''' <summary>エラー一覧の見出しを11列2行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ZaiKcErrorCheckListControl.LayOutListHeading(Me.dgdHeaderArea)
        MyBase.OnLoad(e)
    End Sub

End Class
