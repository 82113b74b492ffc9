' Written for this build: the template of dgdHojoKamoku is the designer's .resx entry
' "dgdHojoKamoku.Data", which the ElTabelle stand-in can't read. This gives the plainest template the
' screen's own code reads: one row of the ten cells HojoColumn names (SetHojoKamoku and DataSave read
' and write cells 0-9 of each line by index; SetCboList gives cells 5-9 their combos). Without it the
' sheet shows no cell to type a sub-account into. The headers are the words of HojoColumn's comments.
Partial Public Class frmZaiMsHojoKamokuInput

    ''' <summary>補助科目一覧のテンプレートを1行10列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdHojoKamoku.Template.Cells.MaxColumns = HojoColumn.TokureiName + 1
        Dim captions() As String = {"補助コード", "補助名称", "表示名称", "フリガナ", "課税区分", "税率区分", "税率変更区分", "入力区分", "請求区分", "特例名称"}
        For i As Integer = 0 To captions.Length - 1
            Me.dgdHojoKamoku.ColumnHeaders(i).Caption = captions(i)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
