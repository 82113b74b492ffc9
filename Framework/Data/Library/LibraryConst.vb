Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' ライブラリ共通の定数（Framework.Library を Imports すれば名前だけで使える）
    ''' </summary>
    Public Module LibraryConst

        ''' <summary>件数 0</summary>
        Public Const Const_ZERO As Integer = 0

    End Module

    ''' <summary>
    ''' 入力コントロールのキー処理の補助
    ''' </summary>
    Public NotInheritable Class GrapeExtension

        Private Sub New()
        End Sub

        ''' <summary>
        ''' コントロールを抜けたキー（入力コントロールの KeyExit の Key と同じ値）
        ''' </summary>
        Public Enum ExitKeys As Integer
            ''' <summary>なし</summary>
            None = 0
            ''' <summary>Enter キー</summary>
            EnterKey = 3
        End Enum

    End Class

End Namespace
