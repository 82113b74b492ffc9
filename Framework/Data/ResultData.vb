Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' ビジネスロジックと画面の間で受け渡すデータの基底クラス
    ''' </summary>
    <Serializable()>
    Public Class ResultData
    End Class

End Namespace
