' Gives a typed row of the C_ZaiBumonGokeiZandakaShukei table, nested in a DataSet subclass,
' property access to a run of decimal amount columns with suffixes 10 through 13, plus null tests
' and null setters for several code and label columns. Each amount column is reached two ways: an
' N-prefixed Object property that reads and writes the raw cell, DBNull included, and a Decimal
' property that passes the raw cell through NullReplace.NDec and rewraps an InvalidCastException
' as a StrongTypingException. Every accessor finds its cell by asking the row's
' tableC_ZaiBumonGokeiZandakaShukei member for a column object and using that column's ColumnName
' as the indexer key, so that member must be set and the table must hold those columns before any
' accessor runs. The Is...Null functions and Set...Null subs work in pairs on one column each: one
' tests DataRow.IsNull, the other stores DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits DataSet

    Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
        Inherits DataRow

        ''' <summary>
        ''' Typed read of KashikataHasseiGaku10: the raw cell goes through NullReplace.NDec and the
        ''' result is returned as Decimal, so this getter exposes only what NDec yields; a caller
        ''' that must tell a stored DBNull apart from a number has to read the raw cell through the
        ''' indexer.
        ''' </summary>
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try
                    ' Under Option Strict Off the compiler accepts an implicit narrowing
                    ' conversion from whatever NDec returns to Decimal, so a failed conversion
                    ' shows up at run time as InvalidCastException, the only exception the Catch
                    ' below handles; any other exception from the indexer or NDec propagates
                    ' unchanged.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    ' Rewraps the cast failure in StrongTypingException with the original
                    ' exception as InnerException, so its type and stack stay visible; the message
                    ' literal is the same in every typed getter here.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Boxes the Decimal into the cell; DataRow then applies its own column checks
                ' (read-only, type conversion, constraints) and raises ColumnChanging and
                ' ColumnChanged, so a write can throw even though the value is a valid Decimal.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Raw companion of HasseiGaku10: returns the stored Object without conversion, so after
        ''' NHasseiGaku10 = DBNull.Value this getter returns DBNull.Value, while HasseiGaku10
        ''' returns whatever NDec makes of that cell.
        ''' </summary>
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Accepts any Object, DBNull.Value included, so this setter is the way to empty
                ' HasseiGaku10; the column's DataType decides whether a non-Decimal value is
                ' converted or rejected with an exception.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' HasseiGaku10 and NHasseiGaku10 read and write the one stored cell: writing 250.5D here
        ''' and then reading NHasseiGaku10 gives a boxed Decimal 250.5.
        ''' </summary>
        Public Property HasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NZandaka10 and Zandaka10 follow the same raw and typed pattern as the Hassei pair above;
        ''' only the column, taken from Zandaka10Column, differs.
        ''' </summary>
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The typed setter below cannot store a null, so a row whose Zandaka10 must be empty has
        ''' to be cleared through NZandaka10 with DBNull.Value.
        ''' </summary>
        Public Property Zandaka10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' HaifuHasseiGaku10 and HaifuRuikeiGaku10 are separate columns; nothing in these accessors
        ''' keeps the Ruikei value in step with the Hassei value, so any running total is kept by
        ''' whatever code writes them.
        ''' </summary>
        Public Property NHaifuHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Writing HaifuRuikeiGaku10 = 500 leaves HaifuHasseiGaku10 as it was, and the reverse
        ''' holds too, since each setter touches only its own named cell.
        ''' </summary>
        Public Property HaifuRuikeiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Suffix 11 opens a group of twelve accessors: raw and typed pairs for
        ''' KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, HaifuHasseiGaku11
        ''' and HaifuRuikeiGaku11, in that order; suffixes 12 and 13 repeat the same six columns in
        ''' the same order.
        ''' </summary>
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' No accessor computes HasseiGaku11 or Zandaka11 from the Karikata and Kashikata values:
        ''' writing KarikataHasseiGaku11 = 100 and KashikataHasseiGaku11 = 40 leaves HasseiGaku11
        ''' and Zandaka11 unchanged, with no 60 or other result stored.
        ''' </summary>
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The column name is read from the table's KashikataHasseiGaku11Column on every access
        ''' rather than cached, so a change to that column object's ColumnName is picked up by the
        ''' next read or write.
        ''' </summary>
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Returns the cell unconverted, so a null cell comes back as DBNull.Value with no
        ''' conversion exception; test it with IsDBNull or compare it to DBNull.Value before
        ''' converting it yourself.
        ''' </summary>
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Zandaka11 pair: as with suffix 10, only the Object setter can store DBNull, so emptying
        ''' the balance for suffix 11 goes through NZandaka11.
        ''' </summary>
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11Column.ColumnName) = Value
            End Set
        End Property
        Public Property Zandaka11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' When copying this cell into another row, read it through NHaifuHasseiGaku11, so a null
        ''' stays DBNull instead of passing through NDec and coming back as whatever NDec returns.
        ''' </summary>
        Public Property NHaifuHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuRuikeiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Suffix 12 mirrors suffix 11 column for column; a row can hold numbers in some suffixes
        ''' and DBNull in others, since each cell is set on its own.
        ''' </summary>
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Example: KarikataHasseiGaku12 = 1234.56D stores the Decimal 1234.56 as given, with no
        ''' rounding by this accessor; any scale limit on that value comes from the column or from
        ''' code outside these accessors.
        ''' </summary>
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' A caller that must show an empty balance differently from a numeric one reads here,
        ''' where DBNull.Value is returned as is, instead of through Zandaka12.
        ''' </summary>
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
        Public Property Zandaka12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuRuikeiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Suffix 13 is the last numbered group in this class; it uses the same six columns and the
        ''' same raw and typed pattern as suffixes 11 and 12.
        ''' </summary>
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' After Zandaka13 = 0, NZandaka13 returns a boxed 0D, which differs from DBNull.Value;
        ''' this code guarantees that distinction only through the raw getter.
        ''' </summary>
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13Column.ColumnName) = Value
            End Set
        End Property
        Public Property Zandaka13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Last typed getter of the run; like every other, it needs the row's table member to
        ''' expose HaifuRuikeiGaku13Column and rewraps only InvalidCastException.
        ''' </summary>
        Public Property HaifuRuikeiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' DataRow.IsNull checks the row's default version of the named column and returns True
        ''' only for DBNull.Value; use it before reading BumonCode as a typed value.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' System.Convert.DBNull is DBNull.Value, so IsBumonCodeNull returns True after this; the
        ''' write goes through the same indexer checks, so a column with AllowDBNull False rejects
        ''' it with NoNullAllowedException.
        ''' </summary>
        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsGokeiCodeNull only reads and SetGokeiCodeNull only writes: calling SetGokeiCodeNull
        ''' and then IsGokeiCodeNull gives True unless the write threw.
        ''' </summary>
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeColumn.ColumnName)
        End Function

        Public Sub SetGokeiCodeNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' GokeiCodeChar has its own null flag, separate from GokeiCode; clearing one with its
        ''' Set...Null sub leaves the other cell untouched.
        ''' </summary>
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeCharColumn.ColumnName)
        End Function

        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsGokeiHyojiNameNull looks only for DBNull: any stored string, whatever its content,
        ''' makes it return False.
        ''' </summary>
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' HyoKbn, LevelKbn and SeifuKbn each get an independent test-and-clear pair; each sub
        ''' below writes DBNull to its own column and to no other.
        ''' </summary>
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HyoKbnColumn.ColumnName)
        End Function

        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.LevelKbnColumn.ColumnName)
        End Function

        Public Sub SetLevelKbnNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.LevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The result reflects only the SeifuKbn cell; it is True for a row whose SeifuKbn was
        ''' never set only if the column's default is DBNull.
        ''' </summary>
        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.SeifuKbnColumn.ColumnName)
        End Function

        Public Sub SetSeifuKbnNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.ShukeisakiNaibuIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Like the other Set...Null subs, this is a normal row edit: an attached row in the
        ''' Unchanged state moves to Modified until AcceptChanges or RejectChanges is called.
        ''' </summary>
        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests KarikataHasseiGaku1KessanNashi the same way, returning True only when that cell
        ''' holds DBNull.Value in the row's default version.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

    End Class

End Class
