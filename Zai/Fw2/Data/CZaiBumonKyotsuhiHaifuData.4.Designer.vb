Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits Global.System.Data.DataRow

        Public Property Zandaka1 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku1 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku1 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku2 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku2 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku2 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka2 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku2 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku2 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku3 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku3 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku3 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka3 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku3 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku3 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku4 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku4 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku4 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka4 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku4 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku4 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku5 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku5 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku5 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku5 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku5 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku5 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka5 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka5 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku5 As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku5 As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
