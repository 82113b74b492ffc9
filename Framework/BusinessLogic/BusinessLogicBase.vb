' Abstract base for the business-logic classes; its protected constructor means only derived
' classes create instances.
Namespace Jalnorex.Ixvorio.Framework.BusinessLogic

    ''' <summary>
    ''' ビジネスロジッククラスの基底。
    ''' サービスゲートウェイから同じプロセス内で生成され、ユーザーコンテキストを第1引数として呼ばれる。
    ''' </summary>
    Public MustInherit Class BusinessLogicBase

        Protected Sub New()
        End Sub

    End Class

End Namespace
