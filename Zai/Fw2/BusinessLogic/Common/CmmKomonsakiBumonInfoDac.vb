' The department master DAC of the shared Common2 module (which this project does not ship),
' as the year-end transfer calls it: the Zai.Fw department master DAC, with the delete of all of
' a client's department rows under the name the transfer uses. Written from its callers.
Namespace Global.Jalnorex.Ixvorio.Common2.DataAccess

    Public Class CmmKomonsakiBumonInfoDac
        Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiBumonInfoDac

        ''' <summary>
        ''' 顧問先の部門マスタ(M_CmmKomonsakiBumonInfo)を全件削除する
        ''' </summary>
        Public Function DeleteInfoCmmBumonInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                               Optional ByVal dataVersion As Integer = 0) As Integer
            Return DeleteInfo(jimushoID, naibuID, con, trans, dataVersion)
        End Function

    End Class

End Namespace
