' 仕訳入力(Sw)の画面で共通に使う定数
Public Class ZaiSwConst

    ''' <summary>消費税額を上書きできることを示す表示(財務2の仕訳入力 KingakuAreaControl と同じ文言)</summary>
    Public Const MsgUwagaki As String = "上書き可能です。"

End Class
