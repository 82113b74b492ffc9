''' <summary>
''' 会計チェックの定数
''' </summary>
Public Class ZaiKcConst

    ''' <summary>
    ''' 消費税エラーリストで使う機能(ZaiKcShohizeiErrorListHolder.UseFunction)
    ''' frmZaiKcShohizeiErrorList の UseFunctionErrorCheck / UseFunctionKeisanUchiwakeCheck と同じ値
    ''' </summary>
    Public Class UseFunctionShohizeiErrorList
        ''' <summary>消費税エラーチェック</summary>
        Public Const [Default] As String = "0"
        ''' <summary>消費税計算内訳表チェック</summary>
        Public Const Uchiwake As String = "1"
    End Class

End Class
