Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' メッセージ文の置換（本文中の {Parameter} を ChangeString に置き換える）
    ''' </summary>
    <Serializable()>
    Public Class MessageParameter

        ''' <summary>置換キー</summary>
        Public Property Parameter As String = String.Empty
        ''' <summary>置き換える文字列</summary>
        Public Property ChangeString As String = String.Empty

    End Class

    ''' <summary>
    ''' チェックボックス付きメッセージの結果（押されたボタンとチェックの状態）
    ''' </summary>
    <Serializable()>
    Public Class MessageInfoResultData
        Inherits ResultData

        ''' <summary>押されたボタン</summary>
        Public Property DialogResult As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.None
        ''' <summary>チェックボックスがチェックされたとき True</summary>
        Public Property IsCheckBox As Boolean

    End Class

End Namespace
