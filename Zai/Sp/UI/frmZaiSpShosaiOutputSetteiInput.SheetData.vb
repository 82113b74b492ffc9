Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the layout of shtChohyoBetuSetteiInfo is the designer's .resx entry
' "shtChohyoBetuSetteiInfo.Data", which the ElTabelle stand-in can't read. This gives the plainest layout the
' screen's own code reads: fourteen rows (Load lists at most 14 reports, rows 0-13; SetEnabledChohyoBetsu disables
' rows up to 13) of three columns: the report number (0, hidden: Load writes it and CellNotify reads it for the
' dialog), the report name (1) and the setting button (2, where focus lands; its press opens the report's settings).
Partial Public Class frmZaiSpShosaiOutputSetteiInput

    ''' <summary>帳表別設定情報シートを14行3列(帳表番号・帳表名・設定ボタン)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtChohyoBetuSetteiInfo.MaxRows = 14
        Me.shtChohyoBetuSetteiInfo.MaxColumns = 3
        Me.shtChohyoBetuSetteiInfo.Columns(0).Caption = "帳表番号"
        Me.shtChohyoBetuSetteiInfo.Columns(0).Hidden = True
        Me.shtChohyoBetuSetteiInfo.Columns(1).Caption = "帳表名"
        Me.shtChohyoBetuSetteiInfo.Columns(1).Width = 300
        Me.shtChohyoBetuSetteiInfo.Columns(2).Caption = "設定"
        Me.shtChohyoBetuSetteiInfo.Columns(2).Editor = New ButtonEditor() With {.Caption = "設定"}
        MyBase.OnLoad(e)
    End Sub

End Class
