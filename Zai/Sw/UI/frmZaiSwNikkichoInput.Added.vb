' 仕訳日記帳入力: 軽減税率の税率マスタ行の判定(.3.vb の KeigenZeiritsuData から)
Partial Public Class frmZaiSwNikkichoInput

    ''' <summary>軽減税率の行か。元帳入力(frmZaiSwMotochoInput.3.vb の KeigenZeiritsuData)と同じく税率区分"3"の行</summary>
    Private Function IsKeigenZeiritsuRow(ByVal row As Zai.Fw.Data.ZaiZeiritsuData.M_ZaiZeiritsuRow) As Boolean
        Return row.ZeiritsuKbn = "3"
    End Function

End Class
