Partial Public Class ZaiFusenData

    ''' <summary>
    ''' JimushoID, NaibuID and SerialNumber form the primary key (so they take no DBNull); the
    ''' null checks of the key columns stay as they were before the key was set.
    ''' </summary>
    Partial Public Class M_ZaiFusenRow

        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFusen.JimushoIDColumn.ColumnName)
        End Function

        Public Sub SetJimushoIDNull()
            Me(Me.tableM_ZaiFusen.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFusen.NaibuIDColumn.ColumnName)
        End Function

        Public Sub SetNaibuIDNull()
            Me(Me.tableM_ZaiFusen.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiFusen.SerialNumberColumn.ColumnName)
        End Function

        Public Sub SetSerialNumberNull()
            Me(Me.tableM_ZaiFusen.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
