' Written for this build: what the designer's sheet data of shtUserSetteiMenu (the .resx entry
' "shtUserSetteiMenu.Data", which the ElTabelle stand-in can't read) gave the list, as far as the
' screen's code names it: two halves of three columns, the fixed slot number (0 / 3), the select number
' typed in (1 / 4) and the menu ID found for it (2 / 5) (frmZaiFwUserMenuSettei.vb:236-244, 981-993,
' 1041-1046). The slots are the buttons of the user menu page the list fills (MenuNumber of
' ZaiFwMenuPageUser, which stands in two columns of fifteen: 31-45 on the left, 51-65 on the right,
' row by row), since MakeUserMenuDBData stores each row under its slot number and the page shows the
' row of each button's MenuNumber. The menu ID columns are kept but not shown: the list is 200 pixels wide
' (the designer's size) and names a slot's job only by the tooltip of its select number
' (shtUserSetteiMenu_MouseMove). The headers name the shown columns of each half.
Partial Public Class frmZaiFwUserMenuSettei

    ''' <summary>ユーザーメニュー一覧シートを 15 行 6 列(左 31～45、右 51～65 の枠)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtUserSetteiMenu.MaxColumns = 6
        Me.shtUserSetteiMenu.MaxRows = 15
        For half As Integer = 0 To 3 Step 3
            Me.shtUserSetteiMenu.Columns(half).Caption = "表示位置"
            Me.shtUserSetteiMenu.Columns(half + 1).Caption = "選択番号"
            Me.shtUserSetteiMenu.Columns(half).Width = 50
            Me.shtUserSetteiMenu.Columns(half + 1).Width = 50
            Me.shtUserSetteiMenu.Columns(half + 2).Hidden = True
        Next
        For row As Integer = 0 To 14
            Me.shtUserSetteiMenu(0, row).Value = 31 + row
            Me.shtUserSetteiMenu(3, row).Value = 51 + row
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
