Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.UI

' Written for this build: the layouts of the seven sheets are the designer's .resx entries ("shtChohyoInyoKamoku0.Data" to
' "shtChohyoInyoKamoku5.Data", "shtKamoku.Data"), which the ElTabelle stand-in can't read. This gives the plainest layout
' the screen's own code reads and writes. Each line sheet (one per table tab) starts with one row (InitChoHyoTabSheetSettei
' sets the rows from the report's lines, with row 0's height): the name between its brackets (0 and 2, KakkoSettei; 1, the
' 科目名称 column), the 詳細設定 button (3, where Tab and Enter start; CellNotify opens frmZaiSpShosaiSettei from it) and the
' account codes from column 4 to CellEnd, the first two under the Designer's heading lblHeader (設定科目), which lies over
' the sheet's header row 588 pixels from its left edge on the 1300-pixel screen. Sheet 0 has CellEnd (183) + 2 columns,
' which Load trims by 80 to CellEnd 103 for every report but 12 and 14; the others have the 104 InitializationSheet gives
' any sheet. The account list shtKamoku starts with one row (InitKamokuSheet inserts one per account): the code (0), the
' name (1) and the use ShiyoKbn (2, hidden: SetKamokuRowVisible reads it).
Partial Public Class frmZaiSpChohyobetsuSettei

    ''' <summary>表の６シートを科目名・詳細設定・科目コード列で、科目一覧をコード・科目名で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        LayOutInyoKamokuSheet(Me.shtChohyoInyoKamoku0, CellEnd + 2)
        LayOutInyoKamokuSheet(Me.shtChohyoInyoKamoku1, 104)
        LayOutInyoKamokuSheet(Me.shtChohyoInyoKamoku2, 104)
        LayOutInyoKamokuSheet(Me.shtChohyoInyoKamoku3, 104)
        LayOutInyoKamokuSheet(Me.shtChohyoInyoKamoku4, 104)
        LayOutInyoKamokuSheet(Me.shtChohyoInyoKamoku5, 104)
        Me.shtKamoku.MaxRows = 1
        Me.shtKamoku.MaxColumns = 3
        Me.shtKamoku.Columns(0).Caption = "コード"
        Me.shtKamoku.Columns(0).Width = 45
        Me.shtKamoku.Columns(1).Caption = "科目名"
        Me.shtKamoku.Columns(1).Width = 105
        Me.shtKamoku.Columns(2).Hidden = True
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>表のシートを1行、括弧・科目名称・括弧・詳細設定ボタン・科目コード(列4から)の列で始めます</summary>
    Private Shared Sub LayOutInyoKamokuSheet(ByVal sheet As JalnorexSheetEx, ByVal columns As Integer)
        sheet.MaxRows = 1
        sheet.MaxColumns = columns
        sheet.Columns(0).Caption = "括弧"
        sheet.Columns(0).Width = 36
        sheet.Columns(1).Caption = "科目名称"
        sheet.Columns(1).Width = 430
        sheet.Columns(2).Caption = "括弧"
        sheet.Columns(2).Width = 36
        ' the name and its brackets are set through 詳細 (KakkoSettei), not typed
        sheet.Protect = True
        For column As Integer = 0 To 2
            sheet.Columns(column).Lock = True
        Next
        sheet.Columns(3).Caption = "詳細設定"
        sheet.Columns(3).Width = 86
        sheet.Columns(3).Editor = New ButtonEditor() With {.Caption = "詳細"}
        For column As Integer = 4 To columns - 1
            sheet.Columns(column).Caption = String.Format("科目{0}", column - 3)
            sheet.Columns(column).Width = 66
        Next
    End Sub

End Class
