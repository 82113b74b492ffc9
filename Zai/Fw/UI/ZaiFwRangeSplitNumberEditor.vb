''' <summary>
''' 財務の範囲・区切り付き番号入力エディタ。
''' 処理は EvrilixFwRangeSplitNumberEditor のものを受け継ぎます。
''' </summary>
Public Class ZaiFwRangeSplitNumberEditor
    Inherits Global.Jalnorex.Ixvorio.Evrilix.Fw.UI.EvrilixFwRangeSplitNumberEditor
End Class
