' Written for this build: what the designer's sheet data of shtBumonHaifuritsu (the .resx entry
' "shtBumonHaifuritsu.Data", which the ElTabelle stand-in can't read) gave the sheet: no rows at first. The
' screen sets the row count itself once a department is chosen (SetDataShtBumonHaifuritsu, .vb:1340), and its
' Closing (.vb:295 "If 0 < MaxRows", then UpdateDataSet over every row's account code) relies on the empty start.
' Its columns, as the code names them (ColumnIndex): the account's code (0) and name (1), the allocation basis
' (2, whose combo SetHaifuKijunList gives) and the 100 detail columns from 3 ("Clears captions of columns 3 to
' 102"), whose header row 2 holds the target department codes (RowIndex.HaifusakiBumonCode). The code and name
' columns take no cursor: the code moves it from the basis column on (a row starts there, left of it is the row
' before), and Closing/F9 read the cell left of the active one.
Partial Public Class frmZaiBmHaifuritsuInput

    ''' <summary>配賦率シートを行のない状態、103列(科目コード・科目・配賦基準・明細100列)で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtBumonHaifuritsu.MaxRows = 0
        Me.shtBumonHaifuritsu.MaxColumns = ColumnIndex.Details + 100
        Me.shtBumonHaifuritsu.ColumnHeaders(ColumnIndex.KamokuCode, 0).Caption = "コード"
        Me.shtBumonHaifuritsu.ColumnHeaders(ColumnIndex.Kamoku, 0).Caption = "科目"
        Me.shtBumonHaifuritsu.ColumnHeaders(ColumnIndex.HaifuKijun, 0).Caption = "配賦基準"
        Me.shtBumonHaifuritsu.Columns(ColumnIndex.KamokuCode).CanActivate = False
        Me.shtBumonHaifuritsu.Columns(ColumnIndex.Kamoku).CanActivate = False
        Me.shtBumonHaifuritsu.Columns(ColumnIndex.KamokuCode).Width = 50
        Me.shtBumonHaifuritsu.Columns(ColumnIndex.Kamoku).Width = 120
        Me.shtBumonHaifuritsu.Columns(ColumnIndex.HaifuKijun).Width = 120
        For column As Integer = ColumnIndex.Details To ColumnIndex.Details + 99
            Me.shtBumonHaifuritsu.Columns(column).Width = 60
        Next
        MyBase.OnHandleCreated(e)
    End Sub

End Class
