Option Strict Off
Option Explicit On

Partial Public Class CZaiProjectYosoZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiProjectYosoZandaka As C_ZaiProjectYosoZandakaDataTable
        
        Public Property GaichuhiZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGaichuhiHaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaichuhiHaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGaichuhiHaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaichuhiHaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGaichuhiHaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaichuhiHaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGaichuhiJikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiJikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaichuhiJikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiJikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiHaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiHaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiHaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiHaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiHaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiHaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihiJikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KeihiJikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiJikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.KeihiJikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.KeihiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1ZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1HasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1Zandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1HaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1HaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1HaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi1JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi1JikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1JikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi2ZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi2HasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi2Zandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi2HaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi2HaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi2HaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi2JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
