' 残高入力: 月別シート(shtKamokuZandakaTsuki)で Enter/Tab の次に入力できるセルへ移動(.4.vb の KeyDown から)
Partial Public Class frmZaiMsZandakaInput

    ''' <summary>
    ''' [機能]月別シートのアクティブ・セルの設定を行います。入力列は 2～4 で、行の端では次(前)の行へ折り返します。
    ''' </summary>
    ''' <returns>移動したとき True。その方向にロックされていないセルがないとき False</returns>
    Private Function SetActiveCellHorizontalTsuki(ByVal x As Integer, ByVal y As Integer, ByVal isFoward As Boolean) As Boolean
        Dim xStart As Integer
        Dim xEnd As Integer
        Dim yEnd As Integer
        Dim signal As Integer

        If isFoward Then
            signal = +1
            xStart = 4
            yEnd = Me.shtKamokuZandakaTsuki.MaxRows - 1
            xEnd = 2
        Else
            signal = -1
            xStart = 2
            yEnd = 0
            xEnd = 4
        End If

        x = x + signal

        For y2 As Integer = y To yEnd Step signal
            If Not Me.shtKamokuZandakaTsuki.Rows(y2).Hidden Then
                For x2 As Integer = x To xStart Step signal
                    If Not Me.shtKamokuZandakaTsuki.Item(x2, y2).Lock Then
                        Me.shtKamokuZandakaTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(x2, y2)
                        Return True
                    End If
                Next
            End If
            x = xEnd
        Next
        Return False
    End Function

End Class
