Partial Public Class ZaiKbnNameInfoData

    Partial Public Class M_ZaiKbnNameInfoDataTable

        ''' <summary>
        ''' The primary key is JimushoID, KbnNameID, KbnNameItemID; this keeps the earlier name
        ''' with the keys in the order JimushoID, KbnNameItemID, KbnNameID.
        ''' </summary>
        Public Function FindByJimushoIDKbnNameItemIDKbnNameID(ByVal JimushoID As String, ByVal KbnNameItemID As String, ByVal KbnNameID As String) As M_ZaiKbnNameInfoRow
            Return Me.FindByJimushoIDKbnNameIDKbnNameItemID(JimushoID, KbnNameID, KbnNameItemID)
        End Function

    End Class

End Class
