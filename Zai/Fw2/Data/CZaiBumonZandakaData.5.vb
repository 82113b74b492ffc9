' Exposes typed and untyped accessors for one row of the C_ZaiBumonZandaka table in the
' CZaiBumonZandakaData dataset. Each accessor reads or writes a single cell, which it finds by
' column name through the row's tableC_ZaiBumonZandaka reference. Most columns have two members:
' an N-prefixed Object property stores and returns the raw cell value, so DBNull.Value passes
' through both ways, while the matching Decimal property passes the raw value through NDec and
' rewraps an InvalidCastException as a StrongTypingException. Both members of a pair address the
' same cell, so a write through one shows up in the other. The members repeat in groups for the
' 11, 12 and 13 KessanNashi columns, then the 1 and 2 columns, and Option Strict Off lets implicit
' narrowing conversions compile here.
Option Strict Off

Imports System
Imports System.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' The column is resolved by its ColumnName on every get and set, not held as a DataColumn.
        ''' The DataColumnCollection lookup tries an exact name first and then a unique
        ''' case-insensitive match. If no column with that name is left in the table, the DataRow
        ''' indexer throws ArgumentException before NDec is ever reached.
        ''' </summary>
        Public Property HasseiGaku11KessanNashi() As Decimal
            Get
                ' Only InvalidCastException is translated. Any other failure, such as
                ' ArgumentException for an unknown column or DeletedRowInaccessibleException when
                ' the row has been deleted, reaches the caller unchanged.
                Try
                    ' The raw value, which may be DBNull.Value, is handed to NDec, and NDec's
                    ' result becomes the property value. Whether a null cell throws or reads as a
                    ' number is decided inside NDec, so check NDec before relying on either
                    ' outcome.
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The caught cast failure is kept as the inner exception, so callers can still
                    ' inspect the original error. The message text is passed through unchanged.
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is boxed and stored through the row indexer. The row converts it to
                ' the column's DataType, raises the table's ColumnChanging and ColumnChanged
                ' events, and moves an attached Unchanged row to Modified. A value the column
                ' cannot hold makes the indexer throw.
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw view of the same cell that Zandaka11KessanNashi converts. Because DBNull.Value comes
        ''' back as is, callers can test IsDBNull(row.NZandaka11KessanNashi) before they touch the
        ''' Decimal property.
        ''' </summary>
        Public Property NZandaka11KessanNashi() As Object
            Get
                ' No conversion and no Try here, so the only possible failures are the indexer's
                ' own, such as an unknown column name or a deleted row.
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any object can be written, including DBNull.Value, which the Decimal setter can
                ' never store. The row converts the value to the column type; if that type is
                ' Decimal, the string "100" is stored as 100, while a non-numeric string makes the
                ' indexer throw.
                Me(Me.tableC_ZaiBumonZandaka.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Shares its cell with NZandaka11KessanNashi. For example, after setting this to 250.75D,
        ''' NZandaka11KessanNashi returns 250.75 boxed in the column's DataType.
        ''' </summary>
        Public Property Zandaka11KessanNashi() As Decimal
            Get
                Try
                    ' Inside a BeginEdit block the indexer reads the proposed value, so this
                    ' getter sees uncommitted edits until EndEdit or CancelEdit.
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing here replaces a DBNull left in the cell by NZandaka11KessanNashi, so a
                ' later read of the N property is no longer DBNull.
                Me(Me.tableC_ZaiBumonZandaka.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' First member of the HaifuHasseiGaku11KessanNashi pair; it keeps the raw-value contract
        ''' of the other N-prefixed properties.
        ''' </summary>
        Public Property NHaifuHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value written here is read back by HaifuHasseiGaku11KessanNashi only after it
                ' passes through NDec.
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same get and set pattern as the other Decimal accessors, applied to the
        ''' HaifuHasseiGaku11KessanNashi column.
        ''' </summary>
        Public Property HaifuHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    ' Both the column lookup and NDec run inside the Try, so a cast failure in
                    ' either is reported as a StrongTypingException.
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuRuikeiGaku11KessanNashi. It ends the 11 KessanNashi group; the 12
        ''' group that follows adds Karikata and Kashikata columns ahead of HasseiGaku.
        ''' </summary>
        Public Property NHaifuRuikeiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku11KessanNashi. Changing the column's name in the table
        ''' breaks this property at run time, not at compile time, because the name is looked up as
        ''' a string.
        ''' </summary>
        Public Property HaifuRuikeiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Opens the 12 KessanNashi group, which runs Karikata, Kashikata, Hassei, Zandaka,
        ''' HaifuHassei and HaifuRuikei, each as an Object member followed by its Decimal member.
        ''' </summary>
        Public Property NKarikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing DBNull.Value here is the way to empty this cell, since
                ' KarikataHasseiGaku12KessanNashi accepts only a Decimal.
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try
                    ' A row detached from its table can still be read and written through this
                    ' indexer path.
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku12KessanNashi. Nothing here ties its value to
        ''' KarikataHasseiGaku12KessanNashi or HasseiGaku12KessanNashi; each cell is written on its
        ''' own.
        ''' </summary>
        Public Property NKashikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of the same cell as NKashikataHasseiGaku12KessanNashi.
        ''' </summary>
        Public Property KashikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HasseiGaku12KessanNashi. Setting KarikataHasseiGaku12KessanNashi or
        ''' KashikataHasseiGaku12KessanNashi does not change this cell, so a caller that needs them
        ''' consistent must write all three.
        ''' </summary>
        Public Property NHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property HasseiGaku12KessanNashi() As Decimal
            Get
                Try
                    ' Any exception other than InvalidCastException, including one raised inside
                    ' NDec, escapes this getter unwrapped.
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for Zandaka12KessanNashi, useful where a missing value must be told apart
        ''' from a converted one.
        ''' </summary>
        Public Property NZandaka12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes the same cell as NZandaka12KessanNashi. The setter always stores a
        ''' number, so it cannot restore DBNull.
        ''' </summary>
        Public Property Zandaka12KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuHasseiGaku12KessanNashi.
        ''' </summary>
        Public Property NHaifuHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuHasseiGaku12KessanNashi; the Try covers the lookup as well as NDec.
        ''' </summary>
        Public Property HaifuHasseiGaku12KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuRuikeiGaku12KessanNashi, the last column of the 12 KessanNashi
        ''' group.
        ''' </summary>
        Public Property NHaifuRuikeiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku12KessanNashi; an InvalidCastException raised while
        ''' reading becomes a StrongTypingException.
        ''' </summary>
        Public Property HaifuRuikeiGaku12KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Opens the 13 KessanNashi group, which has the same six columns in the same order as the
        ''' 12 group.
        ''' </summary>
        Public Property NKarikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku13KessanNashi. Each get does a fresh name lookup, so
        ''' in a tight loop over many rows it costs more than indexing by the DataColumn object.
        ''' </summary>
        Public Property KarikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku13KessanNashi.
        ''' </summary>
        Public Property NKashikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku13KessanNashi, sharing its cell with the N-prefixed
        ''' property above.
        ''' </summary>
        Public Property KashikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HasseiGaku13KessanNashi.
        ''' </summary>
        Public Property NHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku13KessanNashi. Writing it fires the table's column-change
        ''' events just as the Object setter does.
        ''' </summary>
        Public Property HasseiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for Zandaka13KessanNashi.
        ''' </summary>
        Public Property NZandaka13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka13KessanNashi; reading a deleted row here throws
        ''' DeletedRowInaccessibleException, which is not wrapped.
        ''' </summary>
        Public Property Zandaka13KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuHasseiGaku13KessanNashi.
        ''' </summary>
        Public Property NHaifuHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuHasseiGaku13KessanNashi.
        ''' </summary>
        Public Property HaifuHasseiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuRuikeiGaku13KessanNashi, closing the 13 KessanNashi group.
        ''' </summary>
        Public Property NHaifuRuikeiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku13KessanNashi.
        ''' </summary>
        Public Property HaifuRuikeiGaku13KessanNashi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Opens the group for the 1 columns, which drop the KessanNashi suffix but keep the same
        ''' six-column order and the same pairing of Object and Decimal members.
        ''' </summary>
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku1. Its cell is separate from every KessanNashi column,
        ''' so writing here leaves KarikataHasseiGaku13KessanNashi unchanged.
        ''' </summary>
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku1.
        ''' </summary>
        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku1.
        ''' </summary>
        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HasseiGaku1.
        ''' </summary>
        Public Property NHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku1; like its siblings, it keeps no cached value between calls.
        ''' </summary>
        Public Property HasseiGaku1() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for Zandaka1.
        ''' </summary>
        Public Property NZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka1. For example, after Zandaka1 = 0D, NZandaka1 returns a boxed
        ''' zero rather than DBNull.Value.
        ''' </summary>
        Public Property Zandaka1() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuHasseiGaku1.
        ''' </summary>
        Public Property NHaifuHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuHasseiGaku1.
        ''' </summary>
        Public Property HaifuHasseiGaku1() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuRuikeiGaku1, the last column of the 1 group.
        ''' </summary>
        Public Property NHaifuRuikeiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HaifuRuikeiGaku1.
        ''' </summary>
        Public Property HaifuRuikeiGaku1() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Opens the group for the 2 columns, which follows the 1 group column for column.
        ''' </summary>
        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku2.
        ''' </summary>
        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku2.
        ''' </summary>
        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku2.
        ''' </summary>
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HasseiGaku2.
        ''' </summary>
        Public Property NHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku2.
        ''' </summary>
        Public Property HasseiGaku2() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for Zandaka2.
        ''' </summary>
        Public Property NZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka2; the getter's Try spans both the name lookup and NDec.
        ''' </summary>
        Public Property Zandaka2() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw (New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e))
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for HaifuHasseiGaku2. Unlike most columns above, it has no Decimal member
        ''' in this class body, so callers here see only the raw cell value.
        ''' </summary>
        Public Property NHaifuHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value stored here reaches the cell only after the row converts it to the
                ' column's DataType; a value that cannot be converted makes the indexer throw.
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
    End Class

End Class
