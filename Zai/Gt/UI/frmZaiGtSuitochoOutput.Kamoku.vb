''' <summary>
''' 科目補助コードの入力欄を番号で扱う部分（Leave・検証の処理が Me(i) / Me.Item(i) で参照する）
''' </summary>
Partial Public Class frmZaiGtSuitochoOutput

    ''' <summary>科目補助コードの入力欄（1～LastKamokuIndex、UclKamokuHojoCode と同じ）</summary>
    Default Friend ReadOnly Property Item(ByVal i As Integer) As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Get
            Return UclKamokuHojoCode(i)
        End Get
    End Property

End Class
