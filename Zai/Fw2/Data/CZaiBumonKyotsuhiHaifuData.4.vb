' Gives one row of the C_ZaiBumonKyotsuhiHaifu table typed access to its numbered amount columns,
' mostly as pairs of properties over the same cell. The property prefixed with N reads and writes
' the raw Object, DBNull included. Its Decimal twin passes the raw cell through NullReplace.NDec
' on read, turns an InvalidCastException into StrongTypingException, and stores a boxed Decimal on
' write. Every accessor indexes the row by the column name taken from the row's table reference,
' so no state lives here besides the DataRow's own storage. Sets 6 to 9 each hold the same six
' column kinds in the same order.
Option Explicit On
Option Strict On
Imports System
Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.SqlServer
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits DataSet

#Region "C_ZaiBumonKyotsuhiHaifu"
    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits DataRow
        ''' <summary>
        ''' Object view of the HaifuRuikeiGaku5 cell: an empty cell comes back as DBNull.Value
        ''' rather than as a number, so this is the accessor to use when an empty cell and zero must
        ''' be told apart.
        ''' </summary>
        Public Property NHaifuRuikeiGaku5() As Object
            Get
                ' The column name is read from the column object on each call, and the row is
                ' indexed by that string; if the name does not exist in the row's table, the
                ' DataRow indexer raises ArgumentException.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Any Object is accepted, DBNull.Value included to empty the cell; DataRow
                ' converts the value to the column's DataType and raises ArgumentException when it
                ' cannot, so a bad value fails at assignment rather than at a later read.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of the same cell as NHaifuRuikeiGaku5; both resolve the same column name,
        ''' so a value written through one is what the other reads next.
        ''' </summary>
        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                ' Only InvalidCastException is caught; other failures, such as
                ' DeletedRowInaccessibleException when the row has been deleted, reach the caller
                ' unchanged.
                Try
                    ' The raw cell is handed to NullReplace.NDec and its result is returned as is,
                    ' so what an empty cell yields from this property is decided by NDec alone.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    ' A cast failure is rethrown as StrongTypingException with the original kept
                    ' as InnerException, so a caller catching StrongTypingException sees Decimal
                    ' read failures under one type without losing the cause.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is boxed into the cell, so this setter can never store DBNull;
                ' emptying the cell needs NHaifuRuikeiGaku5. Example: after assigning 1200.50D
                ' here, reading NHaifuRuikeiGaku5 returns a boxed Decimal 1200.50.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Set 6 opens here. Its six columns run Karikata, Kashikata, Hassei, Zandaka, HaifuHassei,
        ''' HaifuRuikei, each as an Object accessor followed by its Decimal accessor, and sets 7 to
        ''' 9 repeat that order column for column.
        ''' </summary>
        Public Property NKarikataHasseiGaku6() As Object
            Get
                ' The DataRow indexer returns the Proposed version while the row is between
                ' BeginEdit and EndEdit and the Current version otherwise, so an uncommitted edit
                ' is already visible through this getter.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Assigning to an Unchanged row moves its RowState to Modified and raises the
                ' table's ColumnChanging and ColumnChanged events, so table handlers run for
                ' writes made through either accessor of this cell.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' With Option Strict On, a caller assigning a Double or Single here needs an explicit
        ''' CDec, because the property type is Decimal and those conversions narrow.
        ''' </summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Values stored through either accessor of this cell can be undone with the row's
                ' RejectChanges, which returns the cell to its last accepted value; AcceptChanges
                ' instead makes the new value the baseline.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku6() As Object
            Get
                ' The result is either a boxed value or DBNull.Value; testing it with Is
                ' DBNull.Value or Convert.IsDBNull tells an empty cell apart before any conversion
                ' is tried.
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning 0D stores a boxed zero, which NHasseiGaku6 reports as a Decimal 0 and
                ' not as DBNull, so a zero written here stays distinguishable from an empty cell
                ' through the Object accessor.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Example: on a new row whose column DefaultValue is left as DBNull, this returns
        ''' DBNull.Value; after NZandaka6 = 500D it returns a boxed 500, and Zandaka6 returns NDec's
        ''' result for that value.
        ''' </summary>
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6Column.ColumnName) = Value
            End Set
        End Property
        Public Property Zandaka6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' These accessors read only the row's default version; the value the cell held before
        ''' current edits is reached through the row indexer with DataRowVersion.Original.
        ''' </summary>
        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Last member of set 6; the value written here is separate from HaifuRuikeiGaku5
                ' and HaifuRuikeiGaku7, since each numbered property names its own column object.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Set 7 begins and mirrors set 6 column for column, differing only in the column objects
        ''' its accessors take their names from.
        ''' </summary>
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' ColumnChanging handlers see the proposed value before it is stored, and an
                ' exception thrown by such a handler propagates out of this setter and stops the
                ' write, so the cell keeps its prior value.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Copying between sets keeps the empty case only through the Object side: NZandaka7 =
        ''' NZandaka6 carries DBNull across, while Zandaka7 = Zandaka6 writes whatever NDec returned
        ''' for it.
        ''' </summary>
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7Column.ColumnName) = Value
            End Set
        End Property
        Public Property Zandaka7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' DataRow writes are not synchronized, so assignments to this row from several
                ' threads at once need locking outside this class.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' When the row is Deleted, writes fail as reads do, with
                ' DeletedRowInaccessibleException from the indexer.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuRuikeiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Set 8 begins, in the same column order as sets 6 and 7.
        ''' </summary>
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8Column.ColumnName) = Value
            End Set
        End Property
        Public Property Zandaka8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Inside BeginEdit, this write goes to the Proposed version, where CancelEdit
                ' discards it and EndEdit commits it.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuRuikeiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Set 9 begins and, like sets 6 to 8, runs Karikata through HaifuRuikei with an Object
        ''' accessor before each Decimal accessor.
        ''' </summary>
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property HasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' A caller that must know whether the cell is empty checks NZandaka9 first, rather than
        ''' reading this property and inferring emptiness from its result or from an exception.
        ''' </summary>
        Public Property Zandaka9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHaifuRuikeiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Writing DBNull.Value here empties the HaifuRuikeiGaku9 cell; a later read of
                ' HaifuRuikeiGaku9 then returns whatever NDec gives for DBNull, while this getter
                ' returns DBNull.Value itself.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9Column.ColumnName) = Value
            End Set
        End Property
        Public Property HaifuRuikeiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Object accessor for the first column of set 10, KarikataHasseiGaku10, indexing the row
        ''' by name in the same way as its counterparts in sets 6 to 9.
        ''' </summary>
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
    End Class

#End Region
End Class
