' Gives typed access to decimal amount columns of a C_ZaiBumonHojoZandaka row, for period numbers
' 5 through 11 with the KessanNashi suffix. Most columns have two properties over the same cell:
' an N-prefixed Object property that reads and writes the raw cell value, DBNull included, and a
' Decimal property that passes the raw value through NDec on read and stores a Decimal on write.
' Every access finds the cell by the ColumnName of a column object reached through the
' tableC_ZaiBumonHojoZandaka field, so a write through either property of a pair is seen by the
' other. No property computes one amount from another.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class CZaiBumonHojoZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Reads and writes HasseiGaku5KessanNashi as Decimal. A Decimal argument can never be
        ''' Nothing, so the setter always stores a value; putting DBNull back into this cell needs a
        ''' raw write through the row indexer.
        ''' </summary>
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                ' The Try covers only the cell read and the NDec call. An InvalidCastException
                ' raised there becomes a StrongTypingException, and any other exception type
                ' passes through unchanged.
                Try
                    ' The column name is read from the table's column object on each call, so the
                    ' lookup follows that object's current ColumnName, at the cost of a lookup by
                    ' name on every access.
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The caught exception is passed as the inner exception, so the original cause
                    ' stays visible. The message is a fixed literal with no column name in it, so
                    ' the stack trace is what shows which property failed.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the DataRow indexer raises the table's column change events and
                ' marks a row already in the table as modified, as ADO.NET does for any column
                ' write; the stored value is converted to the column's DataType.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the Zandaka5KessanNashi cell. The getter returns whatever object the cell
        ''' holds, DBNull.Value included, without calling NDec, so callers can test for a missing
        ''' value before using the Decimal property.
        ''' </summary>
        Public Property NZandaka5KessanNashi() As Object
            Get
                ' There is no Try here: the indexer returns DBNull.Value for an empty cell instead
                ' of throwing, and no cast is made, so nothing can fail on conversion.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object, including DBNull.Value to clear the amount. The DataRow
                ' converts the value to the column's DataType or throws if it cannot, so a bad
                ' value fails at this write rather than later in the Decimal getter.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of the cell that NZandaka5KessanNashi exposes. Example: setting
        ''' Zandaka5KessanNashi = 1200.5D stores 1200.5 in the cell, and NZandaka5KessanNashi then
        ''' returns that stored value as an Object.
        ''' </summary>
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try
                    ' The result for a DBNull cell depends on NDec from the NullReplace module.
                    ' Only an InvalidCastException from the read or from NDec is mapped to
                    ' StrongTypingException.
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Same wrapping as the other Decimal getters. A caller that must tell a
                    ' missing balance from a real one can check NZandaka5KessanNashi for
                    ' DBNull.Value first.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This setter cannot clear the cell. Use NZandaka5KessanNashi with DBNull.Value
                ' for that.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KarikataHasseiGaku6KessanNashi. It shares its cell with the Decimal
        ''' property below, so a DBNull.Value written here is what that getter then hands to NDec.
        ''' </summary>
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                ' Returns the stored object itself, not a converted copy, so its runtime type is
                ' whatever the column holds.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Goes straight to the row indexer, with no NDec and no Try, so any conversion
                ' error from the DataRow reaches the caller unwrapped.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored apart from KashikataHasseiGaku6KessanNashi and HasseiGaku6KessanNashi. Changing
        ''' this amount updates neither of those columns, so a caller that wants them to agree must
        ''' write each one.
        ''' </summary>
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    ' Same read path as every Decimal getter here: raw cell, then NDec, with
                    ' InvalidCastException rewrapped.
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Example: writing 300D here and 100D to KashikataHasseiGaku6KessanNashi leaves
                ' HasseiGaku6KessanNashi as it was; no total is derived in this class.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KashikataHasseiGaku6KessanNashi, the companion column of
        ''' KarikataHasseiGaku6KessanNashi within period 6.
        ''' </summary>
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku6KessanNashi. The read and write rules match the
        ''' other Decimal properties: NDec on read, and a non-null Decimal on write.
        ''' </summary>
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to HasseiGaku6KessanNashi. Period 6 follows the order Karikata,
        ''' Kashikata, HasseiGaku, Zandaka, with a raw and a Decimal accessor for each, and periods
        ''' 7 to 10 repeat it.
        ''' </summary>
        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku6KessanNashi. The value is only stored and read back; it is
        ''' not computed from the two period-6 amounts above.
        ''' </summary>
        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' As elsewhere, only an InvalidCastException is caught. A missing column or a
                    ' null table reference would surface as a different exception type.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to Zandaka6KessanNashi. Reading it returns DBNull.Value when the cell
        ''' is empty, which the Decimal property cannot show directly.
        ''' </summary>
        Public Property NZandaka6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka6KessanNashi. Like the other amounts it is stored on its own,
        ''' with no link to the period-6 HasseiGaku values.
        ''' </summary>
        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Example: Zandaka6KessanNashi = 0D stores zero, which is a real value, so
                ' NZandaka6KessanNashi then returns 0 rather than DBNull.Value.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the period-7 block. Each accessor names its column object explicitly, so
        ''' copying a block for a new period means changing every column reference inside it.
        ''' </summary>
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku7KessanNashi. On read, the raw cell passes through
        ''' NDec. On write, the value goes into the same cell that NKarikataHasseiGaku7KessanNashi
        ''' exposes.
        ''' </summary>
        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KashikataHasseiGaku7KessanNashi. Assigning DBNull.Value here is the
        ''' only way in this class to empty that cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku7KessanNashi. The getter follows the shared NDec
        ''' path and rewraps only an InvalidCastException.
        ''' </summary>
        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to HasseiGaku7KessanNashi, with no conversion in either direction.
        ''' </summary>
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku7KessanNashi. Writes are independent of the period-7
        ''' Karikata and Kashikata columns.
        ''' </summary>
        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to Zandaka7KessanNashi, which closes the period-7 block.
        ''' </summary>
        Public Property NZandaka7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka7KessanNashi. Each period's Zandaka column is separate, so the
        ''' period-6 balance is not carried into this cell.
        ''' </summary>
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the period-8 block, with the same four-column order and the same raw and
        ''' Decimal pair for each column.
        ''' </summary>
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku8KessanNashi. The InvalidCastException handling
        ''' matches every other Decimal getter in the class.
        ''' </summary>
        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KashikataHasseiGaku8KessanNashi. Any object the column's DataType
        ''' accepts can be stored.
        ''' </summary>
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku8KessanNashi. The setter always stores a Decimal
        ''' value and never DBNull.
        ''' </summary>
        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to HasseiGaku8KessanNashi, useful for checking whether the cell was
        ''' ever filled.
        ''' </summary>
        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku8KessanNashi, read through NDec.
        ''' </summary>
        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to Zandaka8KessanNashi, the last column of period 8.
        ''' </summary>
        Public Property NZandaka8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka8KessanNashi. Example: assigning -50.25D stores -50.25, because
        ''' nothing in this setter checks the sign or range of the value.
        ''' </summary>
        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the period-9 block, with the same layout as periods 6 to 8.
        ''' </summary>
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku9KessanNashi. Reads pass through NDec, and writes
        ''' store a Decimal into the shared cell.
        ''' </summary>
        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KashikataHasseiGaku9KessanNashi.
        ''' </summary>
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku9KessanNashi. It does not touch the Karikata or
        ''' HasseiGaku columns of period 9.
        ''' </summary>
        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to HasseiGaku9KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku9KessanNashi, with the shared rewrap of
        ''' InvalidCastException.
        ''' </summary>
        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to Zandaka9KessanNashi.
        ''' </summary>
        Public Property NZandaka9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka9KessanNashi. Read and write use the same cell as
        ''' NZandaka9KessanNashi, so the two always agree.
        ''' </summary>
        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the period-10 block, with the same four-column order.
        ''' </summary>
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku10KessanNashi.
        ''' </summary>
        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KashikataHasseiGaku10KessanNashi.
        ''' </summary>
        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku10KessanNashi.
        ''' </summary>
        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to HasseiGaku10KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku10KessanNashi. It is stored on its own, like the HasseiGaku
        ''' columns of the other periods.
        ''' </summary>
        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to Zandaka10KessanNashi.
        ''' </summary>
        Public Property NZandaka10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to Zandaka10KessanNashi, read through NDec with the same exception
        ''' mapping.
        ''' </summary>
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the period-11 block. Its Karikata, Kashikata and HasseiGaku columns each get a
        ''' raw and a Decimal accessor, while Zandaka11KessanNashi is reached only through the raw
        ''' property at the end.
        ''' </summary>
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KarikataHasseiGaku11KessanNashi.
        ''' </summary>
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to KashikataHasseiGaku11KessanNashi.
        ''' </summary>
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to KashikataHasseiGaku11KessanNashi.
        ''' </summary>
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to HasseiGaku11KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku11KessanNashi, following the same NDec read and Decimal
        ''' write as the others.
        ''' </summary>
        Public Property HasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw object access to Zandaka11KessanNashi. In this class it is the only property for
        ''' that column, so reads return the stored object or DBNull.Value without any NDec
        ''' conversion.
        ''' </summary>
        Public Property NZandaka11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
