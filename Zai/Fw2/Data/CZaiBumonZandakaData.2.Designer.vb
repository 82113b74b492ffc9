Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiBumonZandakaRow
        Inherits Global.System.Data.DataRow

        Private tableC_ZaiBumonZandaka As C_ZaiBumonZandakaDataTable

        '  '7
        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuRuikeiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        '  '8
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuRuikeiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        '  '9
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuRuikeiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        '   '10
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HaifuRuikeiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        '   '11
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


    End Class

End Class
