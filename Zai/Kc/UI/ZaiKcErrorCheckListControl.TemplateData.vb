' Written for this build: the template of dgdShiwakeErrorList is the designer's .resx entry
' "dgdShiwakeErrorList.Data", which the ElTabelle stand-in can't read. SetTemplate binds its eleven columns of
' two rows; the list shows them as its Sh twin does (ZaiFw2ErrorCheckListControl.LayOutList: no column headers, the
' amount a number, in columns that fit the list's 975 pixels), and the screens head all their lists with one grid
' over them (dgdHeaderArea, LayOutListHeading).
Partial Public Class ZaiKcErrorCheckListControl

    ''' <summary>一覧を見出しなしにし、金額を桁区切りで示します</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.LayOutList()
        MyBase.OnLoad(e)
    End Sub

End Class
