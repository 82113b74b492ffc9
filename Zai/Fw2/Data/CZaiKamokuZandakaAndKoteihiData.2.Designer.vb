Option Strict Off
Option Explicit On

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKamokuZandakaAndKoteihi As C_ZaiKamokuZandakaAndKoteihiDataTable
        
        Public Property KoteihiRuikei4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi7KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi7KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
