' 仕訳日記帳表示指示: 部門コード(自)の Leave(.5.vb)が後から呼ぶ処理
Partial Public Class frmZaiSwNikkichoHyojiShiji

    ''' <summary>
    ''' 部門コード(至)が入力可に戻った後、部門コード(自)から次の項目へ進む。貸方科目(自)・借方科目(自)の Leave が
    ''' 同じ場合にその場で行う SelectNextControl を、部門ではフォーカス移動が済んでから行う。
    ''' </summary>
    Private Sub 貸借対照表ToF5イベントハンドラを設定()
        Me.SelectNextControl(Me.uclBumonCodeFrom, True, True, True, True)
    End Sub

End Class
