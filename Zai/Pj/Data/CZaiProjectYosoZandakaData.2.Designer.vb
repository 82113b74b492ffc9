Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CZaiProjectYosoZandakaData
    Inherits DataSet
    
    Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits DataRow
        
        Public Property Keihi2JikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2JikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3ZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3HasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3Zandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3HaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3HaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3HaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi3JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi3JikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3JikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4ZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4HasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4Zandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4HaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4HaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4HaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi4JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi4JikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4JikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5ZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5HasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5Zandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5HaifuZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5HaifuHasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuHasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5HaifuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi5JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi5JikkoYosangaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5JikkoYosangakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi6ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi6ZengetsuZandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZengetsuZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi6HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi6HasseiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HasseiGakuColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HasseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi6Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keihi6Zandaka() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZandakaColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeihi6HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
