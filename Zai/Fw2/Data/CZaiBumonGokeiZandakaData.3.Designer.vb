Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits Global.System.Data.DataRow
        
        Public Property Zandaka6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
