' 残高入力: 月別シート(shtKamokuZandakaTsuki)で Enter/Tab の次に入力できるセルへ移動(.4.vb の KeyDown から)
Partial Public Class frmZaiMsZandakaInput

    ''' <summary>
    ''' [機能]月別シートのアクティブ・セルの設定を行います。入力列は 2～4 で、行の端では次(前)の行へ折り返します。
    ''' </summary>
    ''' <returns>移動したとき True。その方向にロックされていないセルがないとき False</returns>
    Private Function SetActiveCellHorizontalTsuki(ByVal x As Integer, ByVal y As Integer, ByVal isFoward As Boolean) As Boolean
        Return SetActiveCellHorizontal(Me.shtKamokuZandakaTsuki, 4, x, y, isFoward)
    End Function

End Class
