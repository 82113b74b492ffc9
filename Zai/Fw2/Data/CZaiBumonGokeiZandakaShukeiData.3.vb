' Exposes the numbered amount columns 6 through 10 of a C_ZaiBumonGokeiZandakaShukei row as pairs
' of properties: an N-prefixed one that reads and writes the cell's raw Object, and an unprefixed
' one typed as Decimal. Every accessor gets its column from the row's
' tableC_ZaiBumonGokeiZandakaShukei field and indexes the row by that column's name. Both members
' of a pair therefore share one cell, and a write through either is seen by the other. The Decimal
' getters run the cell value through NullReplace.NDec before casting it, and they rethrow an
' InvalidCastException as a StrongTypingException. Suffixes 6 to 9 each carry six such pairs;
' suffix 10 has the KarikataHasseiGaku10 pair and NKashikataHasseiGaku10 only.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits DataSet

    Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
        Inherits DataRow

        ''' <summary>
        ''' Raw accessor for the KarikataHasseiGaku6 cell. It hands back whatever the row holds,
        ''' DBNull.Value included, without conversion, so it is the member to use when a missing
        ''' value must be tested for or stored, which the Decimal twin cannot express.
        ''' </summary>
        Public Property NKarikataHasseiGaku6() As Object
            Get
                ' The column object is only used to supply its name to the row indexer, so each
                ' read is a name lookup in the table's Columns collection rather than a direct
                ' column reference.
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object is accepted here. The row converts it to the column's data type on
                ' assignment, so a value it cannot convert raises an exception from the row rather
                ' than from this property.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the same cell that NKarikataHasseiGaku6 reads and writes; a value set
        ''' through one is returned by the other.
        ''' </summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception raised while looking up
                ' the column or converting the value reaches the caller unchanged.
                Try
                    ' The cell value goes through NullReplace.NDec first and the result is then
                    ' cast with CType. What this getter yields for a DBNull cell therefore depends
                    ' on NullReplace.NDec, and the Catch below applies only if that path ends in
                    ' an InvalidCastException.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    ' The caught exception becomes the inner exception, so the cause of the failed
                    ' cast is kept. The message is the same fixed text in every Decimal getter
                    ' here and does not identify the column.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal can never be Nothing, so this setter always stores a value and cannot
                ' clear the cell. Assigning DBNull.Value through NKarikataHasseiGaku6 does that,
                ' and the row accepts it only if the column allows nulls.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the KashikataHasseiGaku6 cell, paired with the Decimal property
        ''' that follows. Reading DBNull.Value here is how a caller tells an empty cell from a
        ''' stored amount.
        ''' </summary>
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing through the row indexer follows the DataRow edit rules: column-change
                ' events fire, and an attached row that was Unchanged becomes Modified once no
                ' BeginEdit is open.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal twin of NKashikataHasseiGaku6, reading the identical cell by the same column
        ''' name.
        ''' </summary>
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the column's data type is Decimal, assigning 250.75D stores 250.75, and
                ' NKashikataHasseiGaku6 then returns that value boxed as an Object.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for HasseiGaku6. Nothing in these properties ties its value to the Karikata
        ''' or Kashikata cells of the same suffix, so any relation among them is kept by the code
        ''' that fills the row.
        ''' </summary>
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the HasseiGaku6 cell.
        ''' </summary>
        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    ' From the Decimal alone a caller cannot tell what the cell held before
                    ' NullReplace.NDec ran. Check NHasseiGaku6 first when an empty cell must be
                    ' told apart from a stored amount.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka6 follows the same two-property pattern. No check links it to the HasseiGaku6
        ''' amounts, so writing one leaves the others as they were.
        ''' </summary>
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka6() As Decimal
            Get
                Try
                    ' Same conversion path as the other Decimal getters; an InvalidCastException
                    ' from it surfaces as StrongTypingException with the cast failure inside.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Assigning a Decimal boxes it before the row indexer receives it. The row then
                ' converts it to the column's type by its own rules, which can fail for a value
                ' that type cannot hold.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuHasseiGaku6 raw accessor. Like every N-prefixed member, it performs no conversion
        ''' in either direction.
        ''' </summary>
        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try
                    ' Reads the same HaifuHasseiGaku6 cell as the raw accessor above, so a DBNull
                    ' stored there reaches NullReplace.NDec before any cast.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' No summing happens in this property: the HaifuRuikeiGaku6 cell holds whatever was last
        ''' written to it, and writing HaifuHasseiGaku6 does not change it.
        ''' </summary>
        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try
                    ' Reading does not modify the row; only the setters below change the cell or
                    ' the row state.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Suffix 7 starts here and repeats the six pairs of suffix 6 column for column. Each
        ''' accessor names its own suffix-7 column, so pairs with different suffixes never share a
        ''' cell.
        ''' </summary>
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Storing DBNull.Value here is the only way among these members to empty the
                ' KarikataHasseiGaku7 cell; the Decimal setter always writes a number.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    ' An exception other than InvalidCastException, for example from inside
                    ' NullReplace.NDec, is not wrapped and keeps its own type.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the KashikataHasseiGaku7 cell. Callers comparing sides of suffix 7
        ''' should read both raw values if either may be empty.
        ''' </summary>
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing the same Decimal twice still goes through the row indexer each time, so
                ' column-change events fire on every assignment.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HasseiGaku7 raw accessor; values written here are not validated against any other
        ''' suffix-7 column.
        ''' </summary>
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka7 raw accessor. Reading returns the stored Object as is, so a caller must cast it
        ''' or check for DBNull.Value before doing arithmetic.
        ''' </summary>
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka7() As Decimal
            Get
                Try
                    ' Returns a Decimal for the Zandaka7 cell through the shared
                    ' NullReplace.NDec-then-CType path.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuHasseiGaku7 raw accessor; a write through either member of the pair is the same
        ''' single cell update.
        ''' </summary>
        Public Property NHaifuHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuRuikeiGaku7 raw accessor. No value is carried over from HaifuRuikeiGaku6; each
        ''' suffix's cell is independent.
        ''' </summary>
        Public Property NHaifuRuikeiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Overwrites the HaifuRuikeiGaku7 cell outright; nothing here adds to the previous
                ' value.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Suffix 8 starts here with the same six pairs, each bound to its own suffix-8 column.
        ''' </summary>
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    ' When this cast fails, the StrongTypingException raised below carries no
                    ' column name, so the stack trace is what shows KarikataHasseiGaku8 was the
                    ' source.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KashikataHasseiGaku8 raw accessor; it passes the row's value through untouched,
        ''' including DBNull.Value.
        ''' </summary>
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HasseiGaku8 raw accessor; the row, not this property, decides whether a given Object
        ''' fits the column.
        ''' </summary>
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka8 raw accessor, sharing its cell with the Decimal Zandaka8 below.
        ''' </summary>
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the column's data type is Decimal, assigning -1200D stores -1200; no sign or
                ' range check is made here.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuHasseiGaku8 raw accessor in the same pattern as suffixes 6 and 7.
        ''' </summary>
        Public Property NHaifuHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuRuikeiGaku8 raw accessor; like the other Ruikei cells it holds only what was last
        ''' assigned.
        ''' </summary>
        Public Property NHaifuRuikeiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Suffix 9 starts here, again six pairs each bound to a suffix-9 column.
        ''' </summary>
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes go straight to the cell, so a row inside BeginEdit keeps the proposed
                ' value until EndEdit or CancelEdit.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KashikataHasseiGaku9 raw accessor, returning the cell content without conversion.
        ''' </summary>
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HasseiGaku9 raw accessor; reading DBNull.Value here means the cell was never filled or
        ''' was cleared.
        ''' </summary>
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka9 raw accessor, sharing its cell with the Decimal Zandaka9 that follows.
        ''' </summary>
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuHasseiGaku9 raw accessor in the same pattern as the earlier suffixes.
        ''' </summary>
        Public Property NHaifuHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuRuikeiGaku9 raw accessor; it is independent of the HaifuHasseiGaku9 cell.
        ''' </summary>
        Public Property NHaifuRuikeiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Overwrites the HaifuRuikeiGaku9 cell with the given Decimal; no accumulation
                ' takes place.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Suffix 10 starts here. Among these members only KarikataHasseiGaku10 has both accessors,
        ''' while the KashikataHasseiGaku10 cell is reached only through NKashikataHasseiGaku10.
        ''' </summary>
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try
                    ' Same NullReplace.NDec-then-CType path as every other Decimal getter, with
                    ' InvalidCastException rethrown as StrongTypingException.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku10. Reading returns DBNull.Value for an empty cell, and
        ''' any value read here must be cast by the caller.
        ''' </summary>
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object is stored as given; type checking is left to the row's conversion to
                ' the column's data type.
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
