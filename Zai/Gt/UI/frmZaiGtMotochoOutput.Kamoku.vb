''' <summary>
''' 科目コードの入力欄を番号で扱う部分（F9・Leave の処理が Me(i) / Me.Item(i) と定数で参照する）
''' </summary>
Partial Public Class frmZaiGtMotochoOutput

    ''' <summary>科目コードの入力がないときの内部ID（ZaiFwKamokuIDTextEditor.GetKamokuNaibuID）</summary>
    Private Const NULL_VALUE As Integer = -1
    ''' <summary>科目コードの入力欄の数（uclKamokuCode1～10）</summary>
    Private Const MAX_INPUT_KAMOKU_COUNT As Integer = 10

    ''' <summary>科目コードの入力欄（1～10、UclKamokuCode と同じ）</summary>
    Default Friend ReadOnly Property Item(ByVal i As Integer) As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Get
            ' The index goes straight to UclKamokuCode without any range check here, so what an
            ' index outside 1 to MAX_INPUT_KAMOKU_COUNT does is up to UclKamokuCode.
            Return UclKamokuCode(i)
        End Get
    End Property

End Class
