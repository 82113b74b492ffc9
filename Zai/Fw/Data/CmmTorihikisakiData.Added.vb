Partial Public Class CmmTorihikisakiData

    Partial Public Class M_CmmTorihikisakiRow

        ''' <summary>
        ''' The partner code under the names the ledger input screens use: the TorihikisakiID (the
        ''' invoice check lists the matching partners by their TorihikisakiID).
        ''' </summary>
        Public ReadOnly Property TorihikisakiCode() As String
            Get
                Return Me.TorihikisakiID
            End Get
        End Property

        Public ReadOnly Property Torihikisaki_Code() As String
            Get
                Return Me.TorihikisakiID
            End Get
        End Property

    End Class

End Class
