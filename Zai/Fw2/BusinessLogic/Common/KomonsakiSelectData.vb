' The client chosen in the common client-selection step, as the year-end transfer
' (ZaiTransferLogic.ExecTransfer) receives it. Part of the shared Common module, which this
' project does not ship; written from its callers. It is the selected-client part of the user
' context, with the selection's group and change marks.
Namespace Global.Jalnorex.Ixvorio.Common.Data

    <Serializable()>
    Public Class KomonsakiSelectData
        Inherits Jalnorex.Ixvorio.Framework.Data.UserContextData.KomonsakiInfo

        ''' <summary>グループ番号</summary>
        Public Property GroupNumber As Integer
        ''' <summary>顧問先が変わったか</summary>
        Public Property IsKomonsakiChange As Boolean

    End Class

End Namespace
