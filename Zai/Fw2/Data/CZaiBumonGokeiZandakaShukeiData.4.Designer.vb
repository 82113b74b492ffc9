Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
        Inherits Global.System.Data.DataRow


        Public Property NHaifuRuikeiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


    End Class

End Class
