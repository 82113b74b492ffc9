' Gives a DataSet row typed get and set access to a run of decimal columns numbered 4 through 10,
' each in Karikata, Kashikata, Hassei and Zandaka forms. Most columns have two properties: an
' N-prefixed Object property that reads and writes the raw cell, and a Decimal property that
' passes the cell through NullReplace.NDec. Each accessor finds its column by name through the
' row's tableC_ZaiGokeiKamokuZandaka reference and then uses the DataRow string indexer, so both
' properties of a pair share one cell in the row's default version. The Decimal getters turn an
' InvalidCastException into a StrongTypingException and keep the original exception; every other
' exception passes through unchanged. Option Strict Off allows the implicit narrowing of whatever
' NDec returns into Decimal.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits DataSet

#Region "C_ZaiGokeiKamokuZandaka Row"

    Partial Public Class C_ZaiGokeiKamokuZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of the HasseiGaku4KessanNashi column. NullReplace.NDec decides what a
        ''' DBNull cell yields, not this property, so what a caller gets from an empty cell depends
        ''' on that helper.
        ''' </summary>
        Public Property HasseiGaku4KessanNashi() As Decimal
            Get
                ' The Try covers only the read and the conversion. A column name the table does
                ' not know causes the indexer's ArgumentException, and a deleted row causes
                ' DeletedRowInaccessibleException; neither is wrapped, because neither is an
                ' InvalidCastException.
                Try
                    ' The column is looked up by its ColumnName string on every call. The name
                    ' comes from the table's own column object, so this line depends on that
                    ' column existing in the table and not on any literal written here.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The Japanese message says the value is DBNull and cannot be retrieved. The
                    ' caught InvalidCastException becomes the InnerException, so callers can still
                    ' see which conversion really failed.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal can never hold DBNull, so this setter always stores a number. To empty
                ' the cell, assign DBNull.Value through the matching N-prefixed Object property.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the Zandaka4KessanNashi cell. It returns whatever the cell holds,
        ''' DBNull.Value included, without conversion, so callers can test it with IsDBNull before
        ''' they use the Decimal form.
        ''' </summary>
        Public Property NZandaka4KessanNashi() As Object
            Get
                ' There is no Try here because nothing is cast. The only failures are those of the
                ' DataRow indexer itself, such as reading a deleted row.
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' This takes any object. The DataRow indexer checks it against the column when it
                ' is assigned, so a value the column cannot hold fails here with an exception
                ' rather than later. DBNull into a column that does not allow nulls raises
                ' NoNullAllowedException.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Pairs with NZandaka4KessanNashi. Both read and write the same cell, so a write through
        ''' either property shows at once through the other.
        ''' </summary>
        Public Property Zandaka4KessanNashi() As Decimal
            Get
                Try
                    ' Any InvalidCastException thrown inside NDec, or by the implicit conversion
                    ' of its result to Decimal that Option Strict Off permits, goes to the handler
                    ' below.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Example: in VB, setting Zandaka4KessanNashi = Nothing passes 0D, so the cell
                ' becomes 0 and not DBNull.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 5. It has the same Object and Decimal pairing as the group
        ''' numbered 4, with separate Karikata, Kashikata and Hassei cells as well as Zandaka.
        ''' </summary>
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                ' Example: after KarikataHasseiGaku5KessanNashi = 1234.5D, this returns a boxed
                ' Decimal 1234.5, and CDec unboxes it without loss.
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' Outside BeginEdit, a write to a row in the Unchanged state moves the row to
                ' Modified. Inside BeginEdit, the value goes into the proposed version, which the
                ' getters above then read until EndEdit or CancelEdit.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of NKarikataHasseiGaku5KessanNashi. It reads through NDec and wraps
        ''' only InvalidCastException, like every other Decimal getter here.
        ''' </summary>
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events, so any handlers on those events run during this assignment.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of the Kashikata cell for group 5. Use it when the caller must keep DBNull
        ''' and 0 apart, because the Decimal form cannot store DBNull.
        ''' </summary>
        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' If the column is marked ReadOnly, this assignment throws ReadOnlyException. That
                ' exception is not caught, just as in the Decimal setter.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of KashikataHasseiGaku5KessanNashi. Its getter's result comes from NDec, so
        ''' a change in that helper's handling of DBNull changes this property's result for empty
        ''' cells.
        ''' </summary>
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the Hassei cell of group 5. Reading it never throws StrongTypingException,
        ''' because no conversion is attempted.
        ''' </summary>
        Public Property NHasseiGaku5KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: if NHasseiGaku5KessanNashi holds 500D, this getter passes the boxed 500 to NDec
        ''' and returns 500 as a Decimal.
        ''' </summary>
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of the Zandaka cell for group 5. It follows the same rules as
        ''' NZandaka4KessanNashi: raw cell in, raw cell out.
        ''' </summary>
        Public Property NZandaka5KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal setter boxes value into the cell. Reading it back through
        ''' NZandaka5KessanNashi gives that boxed Decimal, unless the column's type makes the
        ''' indexer convert it.
        ''' </summary>
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 6, which repeats the pattern of group 5 column for column.
        ''' </summary>
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Each call to the getter resolves the column name again. A loop over many rows therefore
        ''' repeats the name lookup for every row and column it reads.
        ''' </summary>
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to KashikataHasseiGaku6KessanNashi. Assigning DBNull.Value clears the
        ''' cell, provided the column allows nulls.
        ''' </summary>
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    ' NDec receives the raw cell, which may be DBNull.Value. An
                    ' InvalidCastException from that call is what the catch below expects.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the Hassei cell of group 6. It has no conversion and no exception
        ''' wrapping.
        ''' </summary>
        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object form of the Zandaka cell for group 6. Assigning Nothing here passes Nothing to
        ''' the DataRow indexer, which stores it as DBNull, unlike the Decimal setter, which stores
        ''' 0.
        ''' </summary>
        Public Property NZandaka6KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 7, with the same four cells and the same Object and Decimal
        ''' pairing.
        ''' </summary>
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Storing a negative or fractional amount needs no special handling here. The
                ' Decimal is written as it is, and any limits come only from the column's own
                ' definition.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the Hassei cell of group 7. A caller that needs to know whether the cell
        ''' is empty should read this rather than HasseiGaku7KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka7KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal form of the Zandaka cell for group 7. It shares the cell with
        ''' NZandaka7KessanNashi above.
        ''' </summary>
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 8. Each cell again has an N-prefixed Object property followed
        ''' by a Decimal property.
        ''' </summary>
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The same StrongTypingException wrapping as every Decimal getter here. Only
                    ' InvalidCastException is converted, so a caller catching
                    ' StrongTypingException will not see indexer errors.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of the Hassei cell for group 8. Reads go through NDec, and writes always
        ''' store a number.
        ''' </summary>
        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka8KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 9, with the same pattern and the same shared-cell rule between
        ''' each pair.
        ''' </summary>
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka9KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of the Zandaka cell for group 9. Example: setting Zandaka9KessanNashi = 0D
        ''' and then reading NZandaka9KessanNashi gives a boxed 0, not DBNull.
        ''' </summary>
        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 10, with Object and Decimal access to the Karikata and
        ''' Kashikata cells.
        ''' </summary>
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to the Hassei cell of group 10. It reads and writes the raw cell with no
        ''' conversion, so DBNull.Value can be stored and read back as it is.
        ''' </summary>
        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return (Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

    End Class

#End Region

End Class
