Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits Global.System.Data.DataRow
        
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonCodeColumn.ColumnName)
        End Function
        
        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeCharColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuHyojiNameColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KariKashiKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HyoKbnColumn.ColumnName)
        End Function
        
    End Class
    
End Class
