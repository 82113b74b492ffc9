' Adds paired accessors to the typed row class of this DataSet for numeric columns with the
' suffixes 6 through 10, and each accessor reaches one cell of the owning table. Each column gets
' an Object property prefixed with N, which passes the raw cell through unchanged and can store
' DBNull.Value. Every column except the suffix 10 balance also gets a Decimal property, which
' sends the raw value through NullReplace.NDec and rewraps a cast failure as
' StrongTypingException. Both kinds of property find their cell through the ColumnName of a column
' object held by tableC_ZaiBumonKyotsuhiHaifu, so that field must be set and the column must still
' exist. No accessor derives one amount from another.
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits DataSet

    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits DataRow

        ''' <summary>
        ''' This is untyped access to the same cell as HaifuHasseiGaku6KessanNashi. Use it when the
        ''' cell may hold DBNull.Value or has to be cleared. The getter returns whatever is stored
        ''' without conversion. The setter accepts DBNull.Value, which the Decimal setter cannot
        ''' express.
        ''' </summary>
        Public Property NHaifuHasseiGaku6KessanNashi() As Object
            Get
                ' Indexing by ColumnName makes DataRow look the column up by name on every call.
                ' If the column has been removed from the table, this throws ArgumentException
                ' instead of returning a default.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing through the row indexer converts the value to the column's DataType and
                ' raises the table's ColumnChanging and ColumnChanged events. A row that was
                ' Unchanged becomes Modified. A value that cannot be converted is rejected with an
                ' ArgumentException. Writing to a deleted row throws
                ' DeletedRowInaccessibleException.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the typed view of the same cell as NHaifuHasseiGaku6KessanNashi. Reading
        ''' converts through NullReplace, and writing stores the Decimal directly. Both views share
        ''' one cell, so a write through either is seen by the other.
        ''' </summary>
        Public Property HaifuHasseiGaku6KessanNashi() As Decimal
            Get
                ' Only InvalidCastException is turned into a StrongTypingException. Any other
                ' failure from the lookup or conversion, such as an unknown column name or a
                ' deleted row, reaches the caller unchanged.
                Try
                    ' The stored value goes through NullReplace.NDec before it is returned.
                    ' Whether an empty cell comes back as a number or ends in the exception below
                    ' depends on that helper, not on this row.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The cast failure is kept as the inner exception so the caller can still see
                    ' which conversion broke. Every Decimal getter in this class throws with the
                    ' same fixed message text, so the message alone does not identify the column.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored as given. Putting the cell back to DBNull is only possible
                ' through NHaifuHasseiGaku6KessanNashi.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The members from here on repeat one pattern per column. An Object property gives raw
        ''' access and lets a caller write DBNull. A Decimal property converts on read and throws
        ''' StrongTypingException on a cast failure. Only the column name and its number suffix
        ''' change.
        ''' </summary>
        Public Property NHaifuRuikeiGaku6KessanNashi() As Object
            Get
                ' The result is boxed. An empty cell comes back as DBNull.Value rather than
                ' Nothing, so a caller must test for it before casting.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing DBNull.Value here is how HaifuRuikeiGaku6KessanNashi is cleared, because
                ' the Decimal setter below can only store a number.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The cumulative amount is stored exactly as written. This row never adds
        ''' HaifuHasseiGaku6KessanNashi into it, so the caller has to keep the two consistent.
        ''' </summary>
        Public Property HaifuRuikeiGaku6KessanNashi() As Decimal
            Get
                ' The row indexer reads the Default version. Inside BeginEdit that is the Proposed
                ' value, so a getter called in the middle of an edit already sees writes that are
                ' not yet committed.
                Try
                    ' Example: if the cell holds 1200.50, the indexer hands NDec a boxed 1200.50
                    ' and the getter returns whatever Decimal NDec yields. For a DBNull.Value
                    ' cell, the outcome is decided by NDec alone.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' To tell an empty cell apart from a bad stored value, read
                    ' NHaifuRuikeiGaku6KessanNashi and test it instead of relying on this
                    ' exception.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Only the current value changes. The Original version is kept until
                ' AcceptChanges, and RejectChanges on the row brings it back.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' These setters each write only their own cell. Nothing in this row recalculates
        ''' HasseiGaku7KessanNashi or Zandaka7KessanNashi when the Karikata or Kashikata amounts
        ''' change, so every one of them must be set by the caller.
        ''' </summary>
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                ' Compare this result with DBNull.Value, or pass it to Convert.IsDBNull, to learn
                ' whether the Karikata 7 cell is empty without going through NDec.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The table's ColumnChanging event is raised before the value is stored. If a
                ' handler for it throws, the cell keeps its old value.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                ' Reading does not alter RowState, so calling this getter on an Unchanged row
                ' leaves it Unchanged.
                Try
                    ' The column object is reached through tableC_ZaiBumonKyotsuhiHaifu. If that
                    ' field is Nothing, a NullReferenceException is raised before NDec runs, and
                    ' the Catch below does not handle it.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Storing 0 is not the same as clearing the cell. The cell then holds the number
                ' 0, and NKarikataHasseiGaku7KessanNashi returns a boxed 0 instead of
                ' DBNull.Value.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                ' After a write and before AcceptChanges, this returns the new value, while the
                ' row's Original version still holds the value that was loaded.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    ' Like the other Decimal getters here, this one adds no DBNull test of its
                    ' own. An empty cell is handed to NDec as it is.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A caller that sets both the Karikata and Kashikata amounts without BeginEdit
                ' gets a separate row change for each write. Wrapping the two writes in BeginEdit
                ' and EndEdit commits them together.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                ' HasseiGaku7KessanNashi has its own column, so this raw getter returns only what
                ' was last written to that column.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: after KarikataHasseiGaku7KessanNashi = 500 and KashikataHasseiGaku7KessanNashi
        ''' = 200, this property still reads its own cell unchanged from before those two writes,
        ''' until the caller stores a value here.
        ''' </summary>
        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This write is independent of the Karikata and Kashikata cells. Any relation
                ' among the three amounts exists only if the caller computes it before writing.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka7KessanNashi() As Object
            Get
                ' A loaded row whose suffix 7 balance column was empty yields DBNull.Value here,
                ' even when the occurrence amounts of the same suffix hold numbers.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assign DBNull.Value here to mark the suffix 7 balance as empty, which the
                ' Decimal setter cannot do.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The balance is read back exactly as stored, with no derivation from the occurrence
        ''' amounts of this or earlier suffixes.
        ''' </summary>
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try
                    ' The balance passes through the same NDec path as the occurrence amounts, so
                    ' an empty balance and an empty occurrence amount are treated alike on read.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Example: writing 1000 here and then 250 to HaifuHasseiGaku7KessanNashi leaves
                ' this balance at 1000, because neither setter touches the other cell.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku7KessanNashi() As Object
            Get
                ' Check for DBNull.Value here before using the Decimal property if an empty
                ' allocation cell must be handled differently from a stored number.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' After this write, HaifuRuikeiGaku7KessanNashi still holds its earlier value.
                ' Code that accumulates must read that value, add this amount and write the sum
                ' back, for example reading 800, adding 200 and storing 1000.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Clearing the cumulative cell through this setter does not clear
                ' HaifuHasseiGaku7KessanNashi, so the two can be left in different states.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' As with the other cumulative columns, this value is not updated when
        ''' HaifuHasseiGaku7KessanNashi is written.
        ''' </summary>
        Public Property HaifuRuikeiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A RejectChanges on the row reverts this cell together with every other cell
                ' written since the last AcceptChanges, not just this one.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                ' Suffixes 7, 8 and 9 each have the same six columns in the same order:
                ' KarikataHassei, KashikataHassei, Hassei, Zandaka, HaifuHassei and HaifuRuikei.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If the column does not allow nulls, writing DBNull.Value here is refused with
                ' NoNullAllowedException, and the cell keeps its previous value.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    ' The column name is looked up in the table's Columns collection on every
                    ' read, so each call repeats that lookup cost.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the column is marked ReadOnly, this write throws ReadOnlyException instead of
                ' storing the value.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                ' The suffix 8 Kashikata cell is separate from the suffix 7 one. Writing one
                ' suffix never carries a value into the next.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    ' Reading a row that has been deleted but not yet accepted throws
                    ' DeletedRowInaccessibleException from the indexer. The Catch here does not
                    ' turn that into StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The write raises ColumnChanging and then ColumnChanged on the table. Any handler
                ' for those events runs for this single cell only.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    ' Example: if Karikata 8 holds 700 and Kashikata 8 holds 300, this getter does
                    ' not return 400 or 1000. It returns NDec applied to whatever was stored in
                    ' the Hassei 8 cell.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka8KessanNashi() As Object
            Get
                ' The raw balance for suffix 8 is returned as stored, with no carry from the
                ' suffix 7 balance.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Storing a balance here does not update the suffix 9 or suffix 10 balances, so a
                ' caller that chains balances across suffixes must write each one in turn.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    ' The allocation amount for suffix 8 is read through the same NDec conversion
                    ' as the other Decimal getters, so its handling of an empty cell matches
                    ' theirs.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' HaifuRuikeiGaku8KessanNashi is left as it was. Keeping the cumulative amount
                ' equal to the running total of allocations is the caller's job.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing DBNull.Value clears only this cumulative cell. Earlier cumulative cells,
                ' such as the suffix 7 one, keep their values.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku8KessanNashi() As Decimal
            Get
                Try
                    ' The cumulative amount is read on its own, with nothing added from
                    ' HaifuHasseiGaku8KessanNashi or from the suffix 7 cumulative amount.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                ' Suffix 9 repeats the suffix 8 group column for column, so a change to how one
                ' suffix is read should be made to each suffix in the same way.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal passed in is stored as given. No rounding or range check is applied
                ' by this setter before the row converts it to the column's DataType.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    ' If NDec throws InvalidCastException for this cell, the caller sees
                    ' StrongTypingException with the cast failure kept inside it.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here clears the suffix 9 occurrence amount while leaving
                ' its Karikata and Kashikata cells as they are.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The raw setter accepts any object. A value the row cannot convert to the
                ' column's type is rejected before the cell changes.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Example: setting 5000 here and 0 to HasseiGaku9KessanNashi leaves this balance
                ' at 5000. The balance only moves when it is written here.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    ' The allocation amount for suffix 9 is returned without reference to the
                    ' suffix 9 balance or occurrence amount.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' This is the only setter on the suffix 9 cumulative cell that can store
                ' DBNull.Value.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Example: with a previous cumulative value of 1500 and a new allocation of 300
                ' written to HaifuHasseiGaku9KessanNashi, this cell stays at 1500 until the caller
                ' stores 1800 here.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                ' For suffix 10 the same pattern starts again, with Karikata, Kashikata, Hassei
                ' and the balance following in that order.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing inside BeginEdit stores the value as Proposed. CancelEdit discards it,
                ' and EndEdit makes it current.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    ' This getter behaves like the suffix 7 to 9 Kashikata getters. The suffix
                    ' number only selects which column object supplies the name.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    ' Example: if Karikata 10 is 900 and Kashikata 10 is 400, this still returns
                    ' NDec of the Hassei 10 cell, which the caller must have written, for example
                    ' as 500, if that relation is wanted.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' After this write, NZandaka10KessanNashi is unchanged, so the suffix 10 balance
                ' must be written separately.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This accessor returns the stored value unconverted, so a caller reading it must handle
        ''' DBNull.Value itself.
        ''' </summary>
        Public Property NZandaka10KessanNashi() As Object
            Get
                ' Example: a stored 0 comes back as a boxed 0, while an empty cell comes back as
                ' DBNull.Value, and CDec applied to DBNull.Value throws InvalidCastException.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning a Decimal stores a number, and assigning DBNull.Value clears the
                ' suffix 10 balance. Both go through the same conversion and change events as the
                ' other setters.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
    End Class

End Class
