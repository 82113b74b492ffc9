''' <summary>
''' 財務の文字入力エディタの基底(コピー・切り取り・貼り付け・元に戻すをイベントで知らせる)。
''' 処理は EvrilixFwTextEditorBase のものを受け継ぎます。
''' </summary>
Public Class ZaiFwTextEditorBase
    Inherits Global.Jalnorex.Ixvorio.Evrilix.Fw.UI.EvrilixFwTextEditorBase
End Class
