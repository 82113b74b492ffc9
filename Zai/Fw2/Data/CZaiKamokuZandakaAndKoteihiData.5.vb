' Gives typed access to the cells of a C_ZaiKamokuZandakaAndKoteihi row, covering the numbered
' KessanNashi amount columns of groups 7 through 10. Most columns come as a pair that shares one
' cell. The N-prefixed property reads and writes the raw cell as Object, so DBNull can be seen and
' stored. The Decimal property's getter passes the cell through NullReplace.NDec and rewraps an
' InvalidCastException as StrongTypingException. Every accessor finds its column through the row's
' table field and indexes the row by column name, so all reads and writes go through DataRow's
' storage, events and row-state tracking.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits System.Data.DataSet

    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Decimal view of KoteihiRuikei7KessanNashi. The getter hands the raw cell to
        ''' NullReplace.NDec and returns its result, and the setter stores the Decimal in the same
        ''' cell. Callers that must tell a stored DBNull from a number need an Object accessor on
        ''' this cell rather than this property.
        ''' </summary>
        Public Property KoteihiRuikei7KessanNashi() As Decimal
            Get
                ' Only InvalidCastException is caught here. Anything else propagates unchanged,
                ' such as an ArgumentException when the table holds no column of that name, or a
                ' DeletedRowInaccessibleException when the row has been deleted.
                Try
                    ' The column name is looked up in the table's column collection on every call.
                    ' The parameterless indexer reads the row's default version, so NDec sees the
                    ' proposed value while a BeginEdit is open and the current value otherwise.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The cast failure is kept as the inner exception, so a handler catching
                    ' StrongTypingException still sees the original cause. The message text is the
                    ' same in every Decimal getter of this class.
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' DataRow converts the assigned Decimal to the column's DataType and fires
                ' ColumnChanging and ColumnChanged. On a row attached to a table, the assignment
                ' can move RowState from Unchanged to Modified. A ReadOnly column refuses the
                ' write with ReadOnlyException.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the HendohiRuikei7KessanNashi cell, paired with the Decimal property
        ''' below. It returns the stored value without conversion, so an empty cell comes back as
        ''' DBNull.Value instead of going through NDec.
        ''' </summary>
        Public Property NHendohiRuikei7KessanNashi() As Object
            Get
                ' The cell value is already an Object, so CObj converts nothing. Because Option
                ' Strict is Off, callers may late-bind on the result.
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                ' Any Object is accepted, including DBNull.Value to clear the amount. A value that
                ' cannot be converted to the column's DataType makes DataRow throw
                ' ArgumentException here, at assignment, rather than at a later read.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Shares its cell with NHendohiRuikei7KessanNashi, so a write through either property
        ''' shows through the other. For example, after storing 1500D here, the N twin returns that
        ''' 1500 as Object.
        ''' </summary>
        Public Property HendohiRuikei7KessanNashi() As Decimal
            Get
                Try
                    ' NDec is the only place the raw cell is interpreted. If it fails with
                    ' InvalidCastException on the stored value, the Catch below turns that failure
                    ' into StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal setter can never store DBNull. To clear this amount, write
                ' DBNull.Value through the N-prefixed twin instead.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The group-8 accessors start here and repeat the group-7 pattern column by column. Each
        ''' Object property shares its cell with the Decimal property that follows it.
        ''' </summary>
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                ' Returns the cell as stored, so a caller can test it with IsDBNull before
                ' deciding whether to read the Decimal twin.
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                ' During BeginEdit the value goes into the row's proposed version, so an N-setter
                ' write made inside an edit block can still be undone with CancelEdit.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Both this property and its N twin use the KarikataHasseiGaku8KessanNashiColumn name, and
        ''' the pairing holds only while both keep that same column reference.
        ''' </summary>
        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    ' If the cell holds 250.75, NDec receives that boxed value and this getter
                    ' returns what NDec gives back for it. For a DBNull cell, the result is
                    ' whatever NDec produces, and this class adds no handling of its own.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing here changes only this one cell, and no other amount column on the row
                ' is recalculated as a result.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KashikataHasseiGaku8KessanNashi, built the same way as its Karikata
        ''' counterpart, with a separate cell of its own.
        ''' </summary>
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads its own stored cell. Nothing here relates this value to the Karikata amount of the
        ''' same group, so any cross-column consistency must be kept by whoever writes them.
        ''' </summary>
        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' HasseiGaku8KessanNashi is a column of its own. Neither this accessor nor its Decimal
        ''' twin computes it from the Karikata and Kashikata cells; they only move the stored value
        ''' in and out.
        ''' </summary>
        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' With Karikata at 300 and Kashikata at 100, this getter still returns only what was
        ''' written to the HasseiGaku8 cell, because no arithmetic across columns happens in this
        ''' class.
        ''' </summary>
        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the group-8 Zandaka cell, so a DBNull balance can be told apart from a
        ''' stored zero.
        ''' </summary>
        Public Property NZandaka8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like every setter here, this one runs on DataRow, which is not safe for concurrent
        ''' writes. Rows touched from several threads need locking outside this class.
        ''' </summary>
        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the group-8 Koteihi cell. A write goes through DataRow's normal
        ''' validation for that column.
        ''' </summary>
        Public Property NKoteihi8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Koteihi8 and KoteihiRuikei8 are separate cells. Setting this one leaves the Ruikei
        ''' column unchanged.
        ''' </summary>
        Public Property Koteihi8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHendohi8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of Hendohi8KessanNashi. After RejectChanges, this getter returns the value
        ''' the row held at its last AcceptChanges, because it reads whatever version the indexer
        ''' exposes.
        ''' </summary>
        Public Property Hendohi8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the group-8 KoteihiRuikei cell. Because it skips NDec, it is the accessor to
        ''' use when an empty value must stay distinguishable from a number.
        ''' </summary>
        Public Property NKoteihiRuikei8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored running value only. No summing over earlier groups happens here, so
        ''' the number is exactly what was last written to this cell.
        ''' </summary>
        Public Property KoteihiRuikei8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHendohiRuikei8KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of HendohiRuikei8KessanNashi. Its getter and setter act on the same cell as
        ''' the N property above it.
        ''' </summary>
        Public Property HendohiRuikei8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The group-9 accessors start here, with the same pairing and the same name-based column
        ''' lookup as groups 7 and 8.
        ''' </summary>
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    ' The Catch only applies to a cast failure; an exception NDec raises of any
                    ' other type passes through unwrapped.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the group-9 Kashikata cell. Assigning DBNull.Value here succeeds
        ''' only if the column allows DBNull, and otherwise DataRow rejects it.
        ''' </summary>
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    ' Wrapped in StrongTypingException on a cast failure, matching the group-8
                    ' Kashikata getter, so callers can handle both groups alike.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of HasseiGaku9KessanNashi. Like the group-8 version, it reads a stored cell
        ''' and derives nothing.
        ''' </summary>
        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZandaka9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads the group-9 Zandaka cell. A row detached from its table can still be read and
        ''' written here, but without a table no change events reach it.
        ''' </summary>
        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKoteihi9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of Koteihi9KessanNashi. Setting it goes through the same DataType
        ''' conversion as every other setter in this class.
        ''' </summary>
        Public Property Koteihi9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHendohi9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of Hendohi9KessanNashi. It shares its cell with NHendohi9KessanNashi above.
        ''' </summary>
        Public Property Hendohi9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKoteihiRuikei9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of KoteihiRuikei9KessanNashi. Values in this cell are independent of the
        ''' group-8 running cell.
        ''' </summary>
        Public Property KoteihiRuikei9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHendohiRuikei9KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of HendohiRuikei9KessanNashi, the last group-9 accessor before group 10
        ''' starts.
        ''' </summary>
        Public Property HendohiRuikei9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The group-10 accessors start here and keep the same Object-then-Decimal order per
        ''' column.
        ''' </summary>
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    ' As in every Decimal getter here, the column name is resolved on each call,
                    ' so a column renamed in the table must keep this name or the lookup fails
                    ' with ArgumentException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of KashikataHasseiGaku10KessanNashi. It writes only its own cell.
        ''' </summary>
        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of HasseiGaku10KessanNashi. Like the earlier groups, it reads a stored cell
        ''' with no recalculation.
        ''' </summary>
        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZandaka10KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of Zandaka10KessanNashi, paired with NZandaka10KessanNashi above.
        ''' </summary>
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKoteihi10KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of Koteihi10KessanNashi. It is independent of the group-10 Ruikei cell.
        ''' </summary>
        Public Property Koteihi10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHendohi10KessanNashi() As Object
            Get
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of Hendohi10KessanNashi. Its writes fire the same column change events as
        ''' every other setter here.
        ''' </summary>
        Public Property Hendohi10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("值為 DBNull。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KoteihiRuikei10KessanNashi. It returns the raw cell, so DBNull
        ''' reaches the caller untouched.
        ''' </summary>
        Public Property NKoteihiRuikei10KessanNashi() As Object
            Get
                ' Reads the default row version, which is the proposed value inside an open edit
                ' and the current value otherwise.
                Return CObj(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                ' Stores any Object the column's DataType accepts. DBNull.Value clears the running
                ' value when the column allows nulls.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

    End Class

End Class
