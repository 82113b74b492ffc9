Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits DataRow
        
        Private tableC_ZaiBumonKyotsuhiHaifu As C_ZaiBumonKyotsuhiHaifuDataTable
        
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka12KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka13KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
