' Serves as the base for results passed from business logic to screens. Code carries 0 for success
' or a logic-specific error, while FindDataset returns Nothing and Dispose does nothing until a
' subclass overrides them.
Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' ビジネスロジックと画面の間で受け渡すデータの基底クラス
    ''' </summary>
    <Serializable()>
    Public Class ResultData
        Implements IDisposable

        ''' <summary>処理結果コード（0:正常、それ以外はロジックごとのエラーコード）</summary>
        Public Property Code As Integer

        ''' <summary>型付きデータセットIDで保持しているデータセットを返す（基底クラスは何も保持しない）</summary>
        Public Overridable Function FindDataset(ByVal TypeDataSetId As String) As DataSet
            Return Nothing
        End Function

        ''' <summary>保持しているデータを解放する</summary>
        Public Overridable Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
