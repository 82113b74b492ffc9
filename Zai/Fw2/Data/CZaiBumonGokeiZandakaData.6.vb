' Provides typed read and write access to the amount columns for periods 10 to 13 of one row in
' the C_ZaiBumonGokeiZandaka table, along with null tests and null setters for that table's code,
' label, class and KessanNashi columns. Most amounts come as a pair of properties over one cell.
' The N-prefixed Object property reads and writes the raw cell, DBNull included. The Decimal
' property passes the raw cell to NullReplace.NDec and rewraps an InvalidCastException as a
' StrongTypingException. Every accessor finds its column through the row's
' tableC_ZaiBumonGokeiZandaka reference and indexes the row by that column's name. A SetXxxNull
' call stores DBNull, and IsXxxNull then reports True until a value is written to that cell.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of the HaifuRuikeiGaku10 cell. The getter hands the raw cell, which may be
        ''' DBNull, to NullReplace.NDec and returns whatever Decimal that call produces.
        ''' </summary>
        Public Property HaifuRuikeiGaku10() As Decimal
            Get
                ' Only InvalidCastException is caught here. Any other exception from the name
                ' lookup or from NDec leaves the getter unchanged.
                Try
                    ' The column is found by its ColumnName string on every call. If the table has
                    ' no column of that name, the DataRow indexer throws ArgumentException before
                    ' NDec runs.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    ' The cast failure becomes the inner exception, so its original message and
                    ' stack stay reachable. The same fixed message text is used by every Decimal
                    ' getter in this class.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                ' The Decimal is boxed into the cell. The DataRow indexer converts it to the
                ' column's DataType and raises the table's ColumnChanging and ColumnChanged
                ' events, so handlers or a narrower column type can reject the write. This setter
                ' cannot store DBNull.
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object companion of KarikataHasseiGaku11 that skips NDec. Use it when an empty cell must
        ''' be told apart from a number: reading gives back DBNull as is, and writing accepts
        ''' DBNull.Value or any value the column type can take.
        ''' </summary>
        Public Property NKarikataHasseiGaku11() As Object
            Get
                ' Returns the boxed cell without conversion, so a caller must test for
                ' DBNull.Value before casting it to Decimal.
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set(value As Object)
                ' Assigning DBNull.Value here is one way to clear this amount, since the Decimal
                ' setter of the same cell can only store a number.
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Shares its cell with NKarikataHasseiGaku11, so a write through either property is seen
        ''' by both. For example, after NKarikataHasseiGaku11 = 1500D this getter returns NDec
        ''' applied to 1500D.
        ''' </summary>
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                ' Overwrites whatever the Object companion stored, including DBNull.
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the KashikataHasseiGaku11 cell, with no conversion in either
        ''' direction.
        ''' </summary>
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal counterpart of NKashikataHasseiGaku11 over the same cell. It uses the same NDec
        ''' conversion and InvalidCastException wrapping as the other Decimal getters.
        ''' </summary>
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku11. No code here derives this cell from the Karikata and
        ''' Kashikata cells of period 11; each of the three is read and written on its own.
        ''' </summary>
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku11. A DBNull cell reaches NDec unchanged, so the caller sees
        ''' only what NDec returns for it.
        ''' </summary>
        Public Property HasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Zandaka11. Test it against DBNull.Value when a missing balance must
        ''' not be treated as a number.
        ''' </summary>
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka11. Nothing here carries it forward to Zandaka12 or computes it
        ''' from the period 11 amounts.
        ''' </summary>
        Public Property Zandaka11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the HaifuHasseiGaku11 cell.
        ''' </summary>
        Public Property NHaifuHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuHasseiGaku11, converted and wrapped like the other getters.
        ''' </summary>
        Public Property HaifuHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku11. This accessor does not add HaifuHasseiGaku11 to it, so
        ''' any running total must be written by the caller.
        ''' </summary>
        Public Property NHaifuRuikeiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku11. Setting it stores the given number as is, without
        ''' reading HaifuRuikeiGaku10.
        ''' </summary>
        Public Property HaifuRuikeiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Period 12 starts here with the same six columns and the same Object and Decimal pattern
        ''' as period 11.
        ''' </summary>
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku12, sharing its cell with NKarikataHasseiGaku12.
        ''' </summary>
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku12. DBNull passes through unchanged on read and on
        ''' write.
        ''' </summary>
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku12. An InvalidCastException from NDec becomes a
        ''' StrongTypingException.
        ''' </summary>
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku12.
        ''' </summary>
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku12. For example, after NHasseiGaku12 = DBNull.Value,
        ''' NHasseiGaku12 returns DBNull.Value while this getter returns NDec's result for it.
        ''' </summary>
        Public Property HasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka12.
        ''' </summary>
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka12. The setter writes only this cell and leaves the period 11 and
        ''' 13 balances unchanged.
        ''' </summary>
        Public Property Zandaka12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuHasseiGaku12.
        ''' </summary>
        Public Property NHaifuHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuHasseiGaku12.
        ''' </summary>
        Public Property HaifuHasseiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku12.
        ''' </summary>
        Public Property NHaifuRuikeiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku12. As with period 11, no accumulation from the earlier
        ''' period happens in this accessor.
        ''' </summary>
        Public Property HaifuRuikeiGaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Period 13 repeats the six-column pattern. Only the column references change, so a new
        ''' column added later needs its own Column member on the table before a pair like this
        ''' compiles.
        ''' </summary>
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku13.
        ''' </summary>
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku13.
        ''' </summary>
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku13.
        ''' </summary>
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku13.
        ''' </summary>
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku13.
        ''' </summary>
        Public Property HasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka13.
        ''' </summary>
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka13. The getter and setter both index by the Zandaka13 column
        ''' name, so both touch the same cell.
        ''' </summary>
        Public Property Zandaka13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuHasseiGaku13.
        ''' </summary>
        Public Property NHaifuHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuHasseiGaku13.
        ''' </summary>
        Public Property HaifuHasseiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku13.
        ''' </summary>
        Public Property NHaifuRuikeiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku13, the last amount accessor in this part of the row
        ''' class.
        ''' </summary>
        Public Property HaifuRuikeiGaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only while the BumonCode cell holds DBNull. It looks the column up by name,
        ''' just as the amount accessors do.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.BumonCodeColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Stores System.Convert.DBNull, which is DBNull.Value. If the column has AllowDBNull set
        ''' to False, the DataRow rejects the write with NoNullAllowedException, and the
        ''' column-change events fire as for any assignment.
        ''' </summary>
        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for GokeiCode. Call it before reading the cell through a typed accessor if an
        ''' empty code must be handled apart from a value.
        ''' </summary>
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears GokeiCode to DBNull, after which IsGokeiCodeNull returns True.
        ''' </summary>
        Public Sub SetGokeiCodeNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for the GokeiCodeChar cell, checked independently of GokeiCode. Either cell
        ''' can be null while the other holds a value.
        ''' </summary>
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeCharColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears GokeiCodeChar only. GokeiCode is left as it was.
        ''' </summary>
        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for GokeiHyojiName.
        ''' </summary>
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.GokeiHyojiNameColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears GokeiHyojiName to DBNull.
        ''' </summary>
        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for HyoKbn.
        ''' </summary>
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HyoKbnColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears HyoKbn to DBNull.
        ''' </summary>
        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for LevelKbn.
        ''' </summary>
        Public Function IsLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.LevelKbnColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears LevelKbn to DBNull.
        ''' </summary>
        Public Sub SetLevelKbnNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.LevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for SeifuKbn.
        ''' </summary>
        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.SeifuKbnColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears SeifuKbn to DBNull.
        ''' </summary>
        Public Sub SetSeifuKbnNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for ShukeisakiNaibuID. Nothing in these methods resolves the ID to another
        ''' row.
        ''' </summary>
        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears ShukeisakiNaibuID to DBNull, which leaves the row with no value in that cell.
        ''' </summary>
        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' The KessanNashi null tests begin here, one for each period 1 and period 2 amount column.
        ''' Each reads only its own cell.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears KarikataHasseiGaku1KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for KashikataHasseiGaku1KessanNashi.
        ''' </summary>
        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears KashikataHasseiGaku1KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for HasseiGaku1KessanNashi.
        ''' </summary>
        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears HasseiGaku1KessanNashi. The Karikata and Kashikata cells of the same period are
        ''' left as they were.
        ''' </summary>
        Public Sub SetHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for Zandaka1KessanNashi.
        ''' </summary>
        Public Function IsZandaka1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears Zandaka1KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetZandaka1KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for HaifuHasseiGaku1KessanNashi.
        ''' </summary>
        Public Function IsHaifuHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears HaifuHasseiGaku1KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for HaifuRuikeiGaku1KessanNashi.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears HaifuRuikeiGaku1KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetHaifuRuikeiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Period 2 KessanNashi null tests follow, in the same column order as period 1.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears KarikataHasseiGaku2KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for KashikataHasseiGaku2KessanNashi.
        ''' </summary>
        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears KashikataHasseiGaku2KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for HasseiGaku2KessanNashi.
        ''' </summary>
        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears HasseiGaku2KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for Zandaka2KessanNashi.
        ''' </summary>
        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears Zandaka2KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Null test for HaifuHasseiGaku2KessanNashi.
        ''' </summary>
        Public Function IsHaifuHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Clears HaifuHasseiGaku2KessanNashi to DBNull.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' Returns True only while the HaifuRuikeiGaku2KessanNashi cell holds DBNull. A caller that
        ''' must keep an empty amount apart from a number should check this before any Decimal
        ''' conversion.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
        End Function

    End Class
End Class
