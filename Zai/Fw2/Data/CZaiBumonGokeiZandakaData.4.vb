' Exposes a run of numbered amount columns of one DataSet table as properties on its row class,
' each column reachable two ways. The N-prefixed Object property reads and writes the raw cell, so
' DBNull.Value passes through untouched. The Decimal property sends the raw cell through
' NullReplace.NDec and turns any InvalidCastException into a StrongTypingException. Every accessor
' looks its column up by name through tableC_ZaiBumonGokeiZandaka, so the row must belong to that
' table. For each number the columns repeat in the same order: Karikata, Kashikata, Hassei,
' Zandaka, HaifuHassei and HaifuRuikei, each suffixed KessanNashi.
Option Explicit On

Imports System
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku7KessanNashi. The raw cell, which the indexer may hand
        ''' back as DBNull.Value, is passed to NullReplace.NDec rather than cast directly, and
        ''' NDec's result is what the getter returns.
        ''' </summary>
        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                ' Only InvalidCastException is caught. An ArgumentException from an unknown column
                ' name, or a DeletedRowInaccessibleException from a deleted row, propagates
                ' unchanged.
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' Rethrows with the cast failure kept as the inner exception, so the original
                    ' type mismatch stays visible to whoever handles or logs the error.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Assigning through the DataRow indexer boxes the Decimal, raises the table's
                ' ColumnChanging and ColumnChanged events and marks an unchanged row as modified,
                ' so this is more than a plain field write.
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object form of KashikataHasseiGaku7KessanNashi, with no conversion either way. Reads
        ''' may return DBNull.Value, and writing DBNull.Value clears the cell, which the Decimal
        ''' setter cannot do.
        ''' </summary>
        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the property above. Both address the same cell by the same
        ''' ColumnName, so a write through either is seen by the other on the next read.
        ''' </summary>
        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Use this Object form when a caller must tell an empty cell from a stored amount, since
        ''' the value comes back exactly as the row holds it.
        ''' </summary>
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads HasseiGaku7KessanNashi by name on every access. The name is taken from the column
        ''' object rather than a literal, so renaming the column in the table keeps this accessor
        ''' pointing at it.
        ''' </summary>
        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka7KessanNashi as stored. An Object written here is checked by the DataRow against
        ''' the column's DataType, and the DataRow throws ArgumentException if it cannot be
        ''' converted.
        ''' </summary>
        Public Property NZandaka7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: after Zandaka7KessanNashi = 2500.75D, the cell holds the boxed Decimal 2500.75
        ''' and NZandaka7KessanNashi returns that boxed value. This getter returns whatever
        ''' NullReplace.NDec yields for it.
        ''' </summary>
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuHasseiGaku7KessanNashi. No Try block is needed here because returning
        ''' Object performs no cast that could fail.
        ''' </summary>
        Public Property NHaifuHasseiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A StrongTypingException from this getter means the stored value could not become a
        ''' Decimal. Read NHaifuHasseiGaku7KessanNashi to see what the cell actually holds.
        ''' </summary>
        Public Property HaifuHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of HaifuRuikeiGaku7KessanNashi, the last column carrying the number 7.
        ''' </summary>
        Public Property NHaifuRuikeiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form that closes the columns numbered 7. The number 8 columns that follow repeat
        ''' the same six names with the same pair of accessors each.
        ''' </summary>
        Public Property HaifuRuikeiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' First column numbered 8. As with every Object accessor here, the value passes through
        ''' unchanged in both directions, so DBNull.Value round-trips.
        ''' </summary>
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter converts through NullReplace.NDec inside a Try. The setter takes a Decimal,
        ''' so an empty amount can only be written through NKarikataHasseiGaku8KessanNashi.
        ''' </summary>
        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KashikataHasseiGaku8KessanNashi as an Object. On a deleted row the indexer throws
        ''' DeletedRowInaccessibleException for reads and writes alike, before anything is returned
        ''' or stored.
        ''' </summary>
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Because the conversion sits inside the Try, callers see a single exception type,
        ''' StrongTypingException, for any cast failure, whether NDec raised it or the return to
        ''' Decimal did.
        ''' </summary>
        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HasseiGaku8KessanNashi unconverted. The indexer reads the row's default version, which
        ''' is the proposed value while a BeginEdit is open.
        ''' </summary>
        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this between BeginEdit and EndEdit stores a proposed value. CancelEdit discards
        ''' it, and the getter then works from the earlier value again.
        ''' </summary>
        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka8KessanNashi as Object. It suits copying a cell between rows without conversion:
        ''' target.NZandaka8KessanNashi = source.NZandaka8KessanNashi keeps a DBNull as a DBNull.
        ''' </summary>
        Public Property NZandaka8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka8KessanNashi. A DBNull cell reaches NDec rather than a direct cast, so
        ''' the result for an empty cell is decided by NDec, not by the Catch below.
        ''' </summary>
        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw value of HaifuHasseiGaku8KessanNashi. The setter accepts any Object, so type
        ''' checking is left entirely to the column definition.
        ''' </summary>
        Public Property NHaifuHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HaifuHasseiGaku8KessanNashi. If the same cell is written through both this and
        ''' the Object form, the later write wins, since both index one column.
        ''' </summary>
        Public Property HaifuHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of HaifuRuikeiGaku8KessanNashi, the last column numbered 8.
        ''' </summary>
        Public Property NHaifuRuikeiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Both forms of each column index the row by the same ColumnName, so the Decimal and
        ''' Object views cannot drift onto different cells.
        ''' </summary>
        Public Property HaifuRuikeiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the columns numbered 9. Their six columns and twelve accessors mirror those
        ''' numbered 8 apart from the digit in each name.
        ''' </summary>
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal KarikataHasseiGaku9KessanNashi. The getter goes through NDec in a Try, and the
        ''' setter writes the boxed Decimal through the indexer.
        ''' </summary>
        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KashikataHasseiGaku9KessanNashi. No conversion and no exception wrapping happen, so
        ''' indexer errors reach the caller as thrown.
        ''' </summary>
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal KashikataHasseiGaku9KessanNashi. Cast failures are rethrown as
        ''' StrongTypingException with the original attached.
        ''' </summary>
        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HasseiGaku9KessanNashi, for callers that must keep or test DBNull.
        ''' </summary>
        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HasseiGaku9KessanNashi. Each read repeats the name lookup, so a loop over many
        ''' rows pays one string lookup per access.
        ''' </summary>
        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka9KessanNashi. Assign DBNull.Value here to empty the cell.
        ''' </summary>
        Public Property NZandaka9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka9KessanNashi, converted through NullReplace.NDec on every read and never
        ''' cached in the row object.
        ''' </summary>
        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuHasseiGaku9KessanNashi, returned exactly as the row's default version holds it.
        ''' </summary>
        Public Property NHaifuHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HaifuHasseiGaku9KessanNashi. Its setter raises the same column-change events as
        ''' any other indexer write.
        ''' </summary>
        Public Property HaifuHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of HaifuRuikeiGaku9KessanNashi, the last column numbered 9.
        ''' </summary>
        Public Property NHaifuRuikeiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Closes the columns numbered 9 with the same Try, NDec and StrongTypingException pattern
        ''' as the earlier Decimal accessors.
        ''' </summary>
        Public Property HaifuRuikeiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the columns numbered 10, in the same six-column order. This is the raw Object
        ''' access to KarikataHasseiGaku10KessanNashi.
        ''' </summary>
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal KarikataHasseiGaku10KessanNashi. Keep the Try around the NDec call when editing
        ''' it, so cast failures still surface as StrongTypingException like every sibling.
        ''' </summary>
        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KashikataHasseiGaku10KessanNashi, allowing DBNull.Value in both directions.
        ''' </summary>
        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal KashikataHasseiGaku10KessanNashi, read through NullReplace.NDec.
        ''' </summary>
        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HasseiGaku10KessanNashi. Writing an Object of the wrong kind fails in the DataRow's
        ''' column conversion, not here.
        ''' </summary>
        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HasseiGaku10KessanNashi. Only an InvalidCastException is converted, and every
        ''' other failure passes through as raised.
        ''' </summary>
        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka10KessanNashi, useful for copying the cell between rows unchanged.
        ''' </summary>
        Public Property NZandaka10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka10KessanNashi. Example: a stored 0D reads back through NDec exactly as
        ''' any other stored Decimal would.
        ''' </summary>
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuHasseiGaku10KessanNashi, with no Try because nothing is cast.
        ''' </summary>
        Public Property NHaifuHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HaifuHasseiGaku10KessanNashi. Writing it during an open edit stores a proposed
        ''' value until EndEdit.
        ''' </summary>
        Public Property HaifuHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of HaifuRuikeiGaku10KessanNashi, the last column numbered 10.
        ''' </summary>
        Public Property NHaifuRuikeiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HaifuRuikeiGaku10KessanNashi, which closes the columns numbered 10 with the same
        ''' conversion and wrapping as before.
        ''' </summary>
        Public Property HaifuRuikeiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to KarikataHasseiGaku11KessanNashi. It begins the columns numbered 11
        ''' in the same order as the earlier numbers, passing the cell through unchanged.
        ''' </summary>
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
