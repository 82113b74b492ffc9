Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the layout of shtKamokuList is the designer's .resx entry "shtKamokuList.Data", which the
' ElTabelle stand-in can't read (one narrow unheaded column). This gives it the five columns the control's code reads
' and writes (colKagenkbn 0 .. colChoseiKamokuName 4): add or subtract, a list of the two names Load reads from
' KbnNameID 23 (kagenPlus, kagenMinus) and the save maps to KagenKbn 0 / 1; the adjustment input category and the
' adjustment account's code, typed or taken from their guides, each followed by its name, which the guide writes
' (FromGuideFocus goes from category to code and from code to the next row's sign), headed with the words of the
' dialog's own labels (調整入力区分, 調整科目).
Partial Public Class frmZaiCfChoseiKamokuShukeiCheck

    ''' <summary>科目一覧シートを加減・調整入力区分・名称・調整科目・名称の5列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuList.MaxColumns = colChoseiKamokuName + 1
        Dim captions() As String = {"加減", "調整入力区分", "", "調整科目", ""}
        Dim widths() As Integer = {70, 100, 220, 80, 200}
        For column As Integer = colKagenkbn To colChoseiKamokuName
            Me.shtKamokuList.ColumnHeaders(column, 0).Caption = captions(column)
            Me.shtKamokuList.Columns(column).Width = widths(column)
        Next
        Dim kagen As New ComboBoxEditor()
        Me.shtKamokuList.Columns(colKagenkbn).Editor = kagen
        MyBase.OnLoad(e)
        kagen.Items.Add(kagenPlus)
        kagen.Items.Add(kagenMinus)
    End Sub

End Class
