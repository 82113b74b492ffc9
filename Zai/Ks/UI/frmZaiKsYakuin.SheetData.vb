Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the layouts of the officer and auditor sheets are the designer's .resx entries
' "shtKessanshoYakuin.Data" and "shtKessanshoKansayaku.Data", which the ElTabelle stand-in can't read. This gives
' each the two columns the page's code reads and writes: the title (YakushokuName), a list cell whose editor Load
' takes for the titles of KbnNameID 61 / 62, and the name (YakuinName). The title list takes a title typed in as
' well, as the officers quoted by SF5 bring their own (PostName) and GetData saves the cell's text.
Partial Public Class frmZaiKsYakuin

    ''' <summary>役員等・監事等シートを役職名・氏名の2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For Each sheet As JalnorexSheetEx In {Me.shtKessanshoYakuin, Me.shtKessanshoKansayaku}
            sheet.MaxColumns = 2
            sheet.Columns(0).Caption = "役職名"
            sheet.Columns(0).Width = 150
            sheet.Columns(0).Editor = New ComboBoxEditor() With {.Editable = True}
            sheet.Columns(1).Caption = "氏名"
            sheet.Columns(1).Width = 255
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
