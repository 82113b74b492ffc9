Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiProjectGokeiZandakaWorkRow
        Inherits Global.System.Data.DataRow

        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property


        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property


        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property


        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka3Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka3Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuRuikeiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property


        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property


        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property


        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property


        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka4Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuRuikeiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property


        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property


        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property


        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property


        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka5Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuRuikeiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property


        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property


        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property


        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property


        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka6Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property


        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property


        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property


        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
