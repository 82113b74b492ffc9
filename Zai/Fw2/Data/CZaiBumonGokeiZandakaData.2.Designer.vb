Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonGokeiZandaka As C_ZaiBumonGokeiZandakaDataTable
        
        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
