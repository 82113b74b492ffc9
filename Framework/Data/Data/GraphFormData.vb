Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' グラフ画面に渡すデータの基底クラス
    ''' </summary>
    <Serializable()>
    Public Class GraphFormData
        Inherits ResultData
    End Class

End Namespace
