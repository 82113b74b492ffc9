Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' 画面ごとに記憶するフォルダーの設定
    ''' </summary>
    <Serializable()>
    Public Class PathInfoData

        ''' <summary>画面ID</summary>
        Public Property FormID As String = String.Empty
        ''' <summary>ヘルプID</summary>
        Public Property HelpID As String = String.Empty
        ''' <summary>コントロール名</summary>
        Public Property Control As String = String.Empty
        ''' <summary>フォルダーのパス</summary>
        Public Property Path As String = String.Empty

    End Class

End Namespace
