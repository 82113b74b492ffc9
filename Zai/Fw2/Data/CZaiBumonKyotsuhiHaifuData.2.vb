' Adds typed accessors to C_ZaiBumonKyotsuhiHaifuRow, the DataRow subclass nested in the
' CZaiBumonKyotsuhiHaifuData DataSet, for numbered column groups 2 through 6 that share the
' KessanNashi suffix. Most columns get two properties that read and write the same cell. The
' N-prefixed Object property passes the raw value through, DBNull.Value included. The Decimal
' property routes reads through NullReplace.NDec and stores writes as a boxed Decimal. Every
' accessor finds its cell by asking the tableC_ZaiBumonKyotsuhiHaifu field for a column object and
' indexing the row by that column's ColumnName, so all of them depend on that field being set.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits DataSet

#Region " Fields and Properties "

    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of the group-2 HaifuHassei cell. Only an InvalidCastException raised while
        ''' reading or converting is caught. An ArgumentException from the row indexer, such as for
        ''' a column name the table does not contain, surfaces unchanged.
        ''' </summary>
        Public Property HaifuHasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    ' The key is read from the column object on each access rather than written as
                    ' a literal, so the lookup follows whatever name the table gives that column.
                    ' Each read is a by-name search of the table's columns.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original cast failure becomes the InnerException, so a caller catching
                    ' StrongTypingException can still see which conversion failed.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The assignment goes through the DataRow indexer, so column-change events and any
                ' constraints on the table apply exactly as for an untyped write.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to the group-2 HaifuRuikei cell, with no conversion in either
        ''' direction. An empty cell reads as DBNull.Value rather than a number, which lets a caller
        ''' tell an empty cell from a stored zero before using the Decimal property.
        ''' </summary>
        Public Property NHaifuRuikeiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Assigning DBNull.Value here empties the cell. A value the column's DataType
                ' cannot accept makes the indexer throw ArgumentException, and nothing is stored.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of NHaifuRuikeiGaku2KessanNashi over the same cell, so a write
        ''' through either property is seen at once through the other.
        ''' </summary>
        Public Property HaifuRuikeiGaku2KessanNashi() As Decimal
            Get
                Try
                    ' Whatever NDec makes of the cell, including an empty one, is what the caller
                    ' receives. The catch below matters only if this path throws
                    ' InvalidCastException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Because a Decimal can never be Nothing or DBNull, this setter can only store a
                ' number. Clearing the cell is possible only through NHaifuRuikeiGaku2KessanNashi.
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 3 starts here with one fixed layout: Karikata, Kashikata, Hassei, Zandaka,
        ''' HaifuHassei and HaifuRuikei, each as an Object/Decimal pair. Groups 4 and 5 repeat all
        ''' six, and group 6 stops after Zandaka. Counting group 2's three properties, that gives 24
        ''' columns behind 47 properties.
        ''' </summary>
        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading costs one column lookup by name, one row index and one NDec call. Callers
        ''' reading several amounts in a loop pay that cost per property per row.
        ''' </summary>
        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try
                    ' Every Decimal getter in this class takes the same three steps: resolve the
                    ' column name through the table field, index the row, and convert with NDec.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The message text is the same in every getter and does not name the property.
                    ' The stack trace or the inner exception identifies which column failed.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the group-3 Kashikata cell. Use it to write DBNull.Value, or to
        ''' check for an empty cell before reading the Decimal form.
        ''' </summary>
        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of the same Kashikata cell. A value set here and read back through
        ''' NKashikataHasseiGaku3KessanNashi comes back boxed in the column's stored type.
        ''' </summary>
        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' No type check happens in this property itself. The DataRow indexer checks the value
        ''' against the column's DataType when it is assigned.
        ''' </summary>
        Public Property NHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any Decimal, negative or very large. This class enforces no range, so
        ''' any limit comes from the column or from code outside this file.
        ''' </summary>
        Public Property HasseiGaku3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell for group-3 Zandaka. Like every N-prefixed property here, it returns
        ''' DBNull.Value unchanged for an empty cell.
        ''' </summary>
        Public Property NZandaka3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the same cell as NZandaka3KessanNashi. The two properties are views of
        ''' one stored value, not separate fields.
        ''' </summary>
        Public Property Zandaka3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the group-3 HaifuHassei cell. Writes made through it skip the
        ''' Decimal boxing step and are stored as the caller passes them, subject to the column's
        ''' conversion.
        ''' </summary>
        Public Property NHaifuHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for the same HaifuHassei cell. A failing read is wrapped in
        ''' StrongTypingException, while a failing write raises the indexer's own exception without
        ''' wrapping.
        ''' </summary>
        Public Property HaifuHasseiGaku3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the group-3 HaifuRuikei cell, the last pair of the group-3 layout.
        ''' </summary>
        Public Property NHaifuRuikeiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-3 HaifuRuikei. Writing it replaces any DBNull in the cell with a
        ''' number, so later reads of NHaifuRuikeiGaku3KessanNashi no longer see the cell as empty.
        ''' </summary>
        Public Property HaifuRuikeiGaku3KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 4 repeats group 3's member order, and only the digit in the property and column
        ''' names differs. The groups stay structurally identical only if a change made to one is
        ''' repeated in the others.
        ''' </summary>
        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-4 Karikata, built on the same NDec conversion and
        ''' StrongTypingException wrapping as the group-3 getters.
        ''' </summary>
        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for group-4 Kashikata. Passing Nothing here reaches the DataRow indexer
        ''' unchanged, and the indexer decides how the cell stores it.
        ''' </summary>
        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-4 Kashikata. Both accessors of a pair must name the same column
        ''' property of the table field, or they would silently read different cells.
        ''' </summary>
        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-4 Hassei. The getter catches only InvalidCastException, so a
        ''' missing table field or column fails with its own exception type.
        ''' </summary>
        Public Property HasseiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell for group-4 Zandaka, which returns DBNull.Value for an empty cell instead of
        ''' converting it.
        ''' </summary>
        Public Property NZandaka4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal form of group-4 Zandaka. A round trip through the setter and the Object getter
        ''' returns the value as the column stores it.
        ''' </summary>
        Public Property Zandaka4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHaifuHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-4 HaifuHassei. Reads go through NDec, and writes box the
        ''' Decimal into the cell.
        ''' </summary>
        Public Property HaifuHasseiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-4 HaifuRuikei, which closes the six-column group-4 layout.
        ''' </summary>
        Public Property HaifuRuikeiGaku4KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 5 begins with the same six-column layout and the same Object/Decimal pairing as
        ''' groups 3 and 4.
        ''' </summary>
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-5 Karikata. Reading needs the tableC_ZaiBumonKyotsuhiHaifu field
        ''' to expose KarikataHasseiGaku5KessanNashiColumn, or the name lookup itself fails before
        ''' NDec runs.
        ''' </summary>
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-5 Kashikata. It shares its cell with
        ''' NKashikataHasseiGaku5KessanNashi, so the two properties cannot disagree.
        ''' </summary>
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-5 Hassei. Its error handling matches every other Decimal
        ''' getter: only InvalidCastException is rethrown as StrongTypingException.
        ''' </summary>
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZandaka5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-5 Zandaka. Writing it always leaves a numeric value in the
        ''' cell.
        ''' </summary>
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHaifuHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-5 HaifuHassei, which reads through NDec and writes a boxed
        ''' Decimal.
        ''' </summary>
        Public Property HaifuHasseiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-5 HaifuRuikei, which ends group 5.
        ''' </summary>
        Public Property HaifuRuikeiGaku5KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 6 has only the Karikata, Kashikata, Hassei and Zandaka pairs, with no HaifuHassei
        ''' or HaifuRuikei accessors in this class.
        ''' </summary>
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-6 Karikata. Its cell can still be emptied only through
        ''' NKarikataHasseiGaku6KessanNashi.
        ''' </summary>
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of group-6 Kashikata. It follows the same read path as the other getters:
        ''' table-field column lookup, row index, then NDec.
        ''' </summary>
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-6 Hassei. Assigning it through the indexer raises the row's
        ''' column-change events like any other write.
        ''' </summary>
        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell for group-6 Zandaka, the last Object accessor in the class. It returns
        ''' DBNull.Value unchanged for an empty cell.
        ''' </summary>
        Public Property NZandaka6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for group-6 Zandaka, the last property of the row class. It shares its
        ''' cell with NZandaka6KessanNashi.
        ''' </summary>
        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6KessanNashiColumn.ColumnName) = Value
            End Set
        End Property


    End Class

#End Region

End Class
