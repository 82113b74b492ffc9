Partial Public Class ZaiFukaInfoShiyoData

    Partial Public Class M_ZaiFukaInfoShiyoDataTable

        ''' <summary>
        ''' The primary key is JimushoID, NaibuID, ChohyoKbn, ChohyoID; this keeps the earlier
        ''' name with the keys in the order JimushoID, NaibuID, ChohyoID, ChohyoKbn.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDChohyoIDChohyoKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoID As Integer, ByVal ChohyoKbn As String) As M_ZaiFukaInfoShiyoRow
            Return Me.FindByJimushoIDNaibuIDChohyoKbnChohyoID(JimushoID, NaibuID, ChohyoKbn, ChohyoID)
        End Function

    End Class

End Class
