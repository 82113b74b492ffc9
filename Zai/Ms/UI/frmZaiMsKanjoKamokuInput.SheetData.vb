Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: what the designer's sheet data of shtKanjoKamoku (the .resx entry
' "shtKanjoKamoku.Data", which the ElTabelle stand-in can't read) gave the account list, as far as the
' screen's code names it: the fifteen columns of KanjoKamokuColumn with the headers of its comments, the
' use (0) and total-transfer (7) cells check boxes (the code reads their text as "Checked" / "Unchecked",
' .4.vb:449, .7.vb:465-481). The rows come from the accounts (Load sets MaxRows); SetCboList gives
' columns 9-14 their combos.
Partial Public Class frmZaiMsKanjoKamokuInput

    ''' <summary>科目情報シートを15列(使用・合計転記はチェックボックス)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"使用", "科目コード", "科目名", "表示名", "フリガナ", "表示グループ名", "要素名", "合計転記",
                                    "課税種別", "消費税率", "税率変更", "入力区分", "請求書区分", "特例税率", "科目ガイド"}
        Me.shtKanjoKamoku.MaxColumns = KanjoKamokuColumn.KamokuGuide + 1
        For i As Integer = 0 To captions.Length - 1
            Me.shtKanjoKamoku.Columns(i).Caption = captions(i)
        Next
        Me.shtKanjoKamoku.Columns(KanjoKamokuColumn.ShiyoKbn).Editor = New CheckBoxEditor()
        Me.shtKanjoKamoku.Columns(KanjoKamokuColumn.GokeiTenkiKbn).Editor = New CheckBoxEditor()
        MyBase.OnLoad(e)
    End Sub

End Class
