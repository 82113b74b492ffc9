' Extends the strongly typed row of a DataSet with paired accessors over cells of the table that
' the row reaches through its tableC_ZaiKamokuZandakaAndKoteihi reference. Each column is exposed
' twice: an N-prefixed Object property that reads and writes the raw cell, so DBNull can pass in
' either direction, and a Decimal property whose getter runs the cell through NDec. An
' InvalidCastException from that conversion is rethrown as a StrongTypingException that keeps the
' original as its inner exception. Option Strict On forbids narrowing Object to Decimal
' implicitly, so every typed getter converts explicitly, while setters just box the Decimal into
' the cell.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data.SqlClient
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits System.Data.DataSet
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Decimal view of the KoteihiRuikei1KessanNashi cell; reading goes through NDec and
        ''' writing stores a boxed Decimal, so this property cannot put DBNull into the cell.
        ''' </summary>
        Public Property KoteihiRuikei1KessanNashi As Decimal
            Get
                ' The Try covers only the conversion; a missing column or a detached row raises
                ' its own exception, which is not caught here.
                Try
                    ' With Option Strict On the Object from the row indexer cannot be returned as
                    ' Decimal without an explicit conversion, which NDec supplies.
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Wrapping keeps the failing cast as the inner exception, so a caller catching
                    ' StrongTypingException can still inspect the cause.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell; for example assigning 1500D makes the raw
                ' cell hold a boxed 1500D.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to HendohiRuikei1KessanNashi; use this pair member when the cell must
        ''' be tested for or set to DBNull.Value, which the Decimal property cannot express.
        ''' </summary>
        Public Property NHendohiRuikei1KessanNashi As Object
            Get
                ' No conversion happens here, so the caller receives exactly what the DataRow
                ' holds, including DBNull.Value for an empty cell.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1KessanNashiColumn.ColumnName)
            End Get
            Set
                ' Any Object is passed straight to the DataRow, so the column's own type rules
                ' decide whether the value is accepted.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed twin of NHendohiRuikei1KessanNashi over the same cell; writing 250D here and then
        ''' reading the N property returns an Object holding 250D.
        ''' </summary>
        Public Property HendohiRuikei1KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal overwrites any DBNull previously stored through the Object
                ' property.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KarikataHasseiGaku2KessanNashi, the raw counterpart of the Decimal
        ''' property that follows.
        ''' </summary>
        Public Property NKarikataHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku2KessanNashi; the getter's result for an empty cell
        ''' is whatever NDec yields or the StrongTypingException raised when it throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property KarikataHasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated; any other exception from NDec
                    ' propagates unchanged.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Writes the same cell that NKarikataHasseiGaku2KessanNashi reads, so both views
                ' stay in step without extra bookkeeping.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KashikataHasseiGaku2KessanNashi; reading it never throws a cast error
        ''' because nothing is converted.
        ''' </summary>
        Public Property NKashikataHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku2KessanNashi, sharing its cell with the N-prefixed
        ''' property above.
        ''' </summary>
        Public Property KashikataHasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to HasseiGaku2KessanNashi; assigning DBNull.Value here is the way to empty
        ''' the cell.
        ''' </summary>
        Public Property NHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku2KessanNashi, converted through NDec on every read rather
        ''' than cached.
        ''' </summary>
        Public Property HasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Zandaka2KessanNashi, returning the cell exactly as stored.
        ''' </summary>
        Public Property NZandaka2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka2KessanNashi; a write of 0D stores zero, which is distinct from
        ''' an empty cell seen through NZandaka2KessanNashi.
        ''' </summary>
        Public Property Zandaka2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Koteihi2KessanNashi for callers that must distinguish DBNull from a
        ''' number.
        ''' </summary>
        Public Property NKoteihi2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Koteihi2KessanNashi with the same convert-and-wrap getter used
        ''' throughout the row.
        ''' </summary>
        Public Property Koteihi2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Hendohi2KessanNashi.
        ''' </summary>
        Public Property NHendohi2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Hendohi2KessanNashi; both this and NHendohi2KessanNashi write the one
        ''' cell, so the last assignment through either wins.
        ''' </summary>
        Public Property Hendohi2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KoteihiRuikei2KessanNashi.
        ''' </summary>
        Public Property NKoteihiRuikei2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KoteihiRuikei2KessanNashi; its getter depends on NDec accepting
        ''' whatever the cell holds.
        ''' </summary>
        Public Property KoteihiRuikei2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to HendohiRuikei2KessanNashi.
        ''' </summary>
        Public Property NHendohiRuikei2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HendohiRuikei2KessanNashi, paired with the Object property just above.
        ''' </summary>
        Public Property HendohiRuikei2KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KarikataHasseiGaku3KessanNashi; the suffix 3 members repeat the suffix
        ''' 2 pattern over their own columns.
        ''' </summary>
        Public Property NKarikataHasseiGaku3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku3KessanNashi.
        ''' </summary>
        Public Property KarikataHasseiGaku3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KashikataHasseiGaku3KessanNashi.
        ''' </summary>
        Public Property NKashikataHasseiGaku3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku3KessanNashi; a cast failure surfaces as
        ''' StrongTypingException, not InvalidCastException.
        ''' </summary>
        Public Property KashikataHasseiGaku3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to HasseiGaku3KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku3KessanNashi; no value in it is computed from the Karikata
        ''' or Kashikata cells, each is stored independently.
        ''' </summary>
        Public Property HasseiGaku3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Zandaka3KessanNashi.
        ''' </summary>
        Public Property NZandaka3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka3KessanNashi.
        ''' </summary>
        Public Property Zandaka3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Koteihi3KessanNashi.
        ''' </summary>
        Public Property NKoteihi3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Koteihi3KessanNashi, read through NDec on each call.
        ''' </summary>
        Public Property Koteihi3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Hendohi3KessanNashi.
        ''' </summary>
        Public Property NHendohi3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Hendohi3KessanNashi; setting it boxes the value, so it never leaves
        ''' the cell empty.
        ''' </summary>
        Public Property Hendohi3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KoteihiRuikei3KessanNashi.
        ''' </summary>
        Public Property NKoteihiRuikei3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KoteihiRuikei3KessanNashi.
        ''' </summary>
        Public Property KoteihiRuikei3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to HendohiRuikei3KessanNashi.
        ''' </summary>
        Public Property NHendohiRuikei3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HendohiRuikei3KessanNashi, the last of the suffix 3 pairs.
        ''' </summary>
        Public Property HendohiRuikei3KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KarikataHasseiGaku4KessanNashi; the suffix 4 members follow the same
        ''' paired layout.
        ''' </summary>
        Public Property NKarikataHasseiGaku4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku4KessanNashi.
        ''' </summary>
        Public Property KarikataHasseiGaku4KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KashikataHasseiGaku4KessanNashi.
        ''' </summary>
        Public Property NKashikataHasseiGaku4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku4KessanNashi.
        ''' </summary>
        Public Property KashikataHasseiGaku4KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to HasseiGaku4KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku4KessanNashi.
        ''' </summary>
        Public Property HasseiGaku4KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Zandaka4KessanNashi.
        ''' </summary>
        Public Property NZandaka4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka4KessanNashi; writing 1200D and reading back through this
        ''' getter passes the boxed 1200D through NDec.
        ''' </summary>
        Public Property Zandaka4KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Koteihi4KessanNashi.
        ''' </summary>
        Public Property NKoteihi4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Koteihi4KessanNashi.
        ''' </summary>
        Public Property Koteihi4KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Hendohi4KessanNashi.
        ''' </summary>
        Public Property NHendohi4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Hendohi4KessanNashi.
        ''' </summary>
        Public Property Hendohi4KessanNashi As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KoteihiRuikei4KessanNashi; like every N-prefixed member it neither
        ''' converts nor validates, leaving both to the DataRow and its column.
        ''' </summary>
        Public Property NKoteihiRuikei4KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4KessanNashiColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value through this setter is accepted only if the column allows
                ' nulls, a rule the DataRow enforces rather than this property.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

    End Class
End Class
