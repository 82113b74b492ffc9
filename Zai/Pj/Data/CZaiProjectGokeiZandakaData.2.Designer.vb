Option Strict Off
Option Explicit On

Partial Public Class CZaiProjectGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiProjectGokeiZandakaRow
        Inherits Global.System.Data.DataRow
        
        Public Property Zandaka7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
