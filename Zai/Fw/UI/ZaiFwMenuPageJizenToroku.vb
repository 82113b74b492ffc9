''' <summary>
''' メニュー事前登録処理クラス
''' </summary>
Public Class ZaiFwMenuPageJizenToroku
    Inherits ZaiFwMenuPageBase

    ''' <summary>
    ''' Builds the five menu button groups; the controls stay Nothing until then.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Win フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
End Class
