' Written for this build: the layout of shtKeieiBunsekiOutputList is the designer's .resx entry
' "shtKeieiBunsekiOutputList.Data", which the ElTabelle stand-in can't read. This gives the plainest layout the
' page's own code reads: one row per report (Load sizes the rows), the report name (0, written by Load) and its tick
' (1, a check box: PageAfterSelect writes True/False, GetData reads it with NBool).
Imports GrapeCity.Win.ElTabelle.Editors

Partial Class frmZaiFw2KeieiBunsekiOutputList

    ''' <summary>帳表一覧シートを帳表名・出力(チェック)の2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKeieiBunsekiOutputList.MaxColumns = 2
        Me.shtKeieiBunsekiOutputList.Columns(0).Caption = "帳表名"
        Me.shtKeieiBunsekiOutputList.Columns(0).Lock = True
        Me.shtKeieiBunsekiOutputList.Columns(0).Width = 220
        Me.shtKeieiBunsekiOutputList.Columns(1).Caption = "出力"
        Me.shtKeieiBunsekiOutputList.Columns(1).Editor = New CheckBoxEditor()
        Me.shtKeieiBunsekiOutputList.Columns(1).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
        MyBase.OnLoad(e)
    End Sub

End Class
