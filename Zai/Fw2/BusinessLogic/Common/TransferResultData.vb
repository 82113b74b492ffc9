' The result of the year-end transfer (ZaiTransferLogic.ExecTransfer): 0 with the new
' internal ID when it succeeded. Part of the shared Common module, which this project does
' not ship; written from its callers.
Namespace Global.Jalnorex.Ixvorio.Common.Data

    <Serializable()>
    Public Class TransferResultData

        ''' <summary>結果コード（0:正常、1:異常）</summary>
        Public Property Code As Integer
        ''' <summary>メッセージ</summary>
        Public Property Message As String = String.Empty
        ''' <summary>更新後の顧問先内部ID</summary>
        Public Property NewNaibuID As Integer

    End Class

End Namespace
