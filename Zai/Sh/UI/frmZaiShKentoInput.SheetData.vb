' Written for this build: what the designer's sheet data of shtHonnendoInfo (the .resx entry
' "shtHonnendoInfo.Data", which the ElTabelle stand-in can't read) gave the current year's notifications, as
' far as the screen's code names them: a row for each notification the code looks up (row 0 the taxable-business
' election, row 1 the simplified-taxation election, .4.vb ShowShz...Todokedesho) and four columns, its name (0),
' applied or not (1), the filing date (2) and the date it applies from (3).
Partial Public Class frmZaiShKentoInput

    ''' <summary>本年度の届出書一覧を2行4列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"届出書", "適用", "提出日", "適用日"}
        Me.shtHonnendoInfo.MaxColumns = captions.Length
        Me.shtHonnendoInfo.MaxRows = 2
        For i As Integer = 0 To captions.Length - 1
            Me.shtHonnendoInfo.Columns(i).Caption = captions(i)
        Next
        Me.shtHonnendoInfo.Columns(0).Width = 260
        Me.shtHonnendoInfo(0, 0).Text = ShzKazeiJigyoshaSentakuTodokedesho
        Me.shtHonnendoInfo(0, 1).Text = ShzKaniKazeiSeidoSentakuTodokedesho
        MyBase.OnLoad(e)
    End Sub

End Class
