Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KoteihiRuikei10KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei10KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
