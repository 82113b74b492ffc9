' Provides one stretch of the strongly typed accessors for rows of the C_ZaiBumonHojoZandaka
' table. Each accessor reads or writes one cell by passing a column's name to the row's indexer.
' The amounts come in numbered groups, 5 through 12 here, of KarikataHasseiGaku,
' KashikataHasseiGaku, HasseiGaku and Zandaka columns. Most columns have two views of the same
' cell: an N-prefixed Object property that returns the stored value unchanged, DBNull included,
' and a Decimal property whose getter passes that value through NullReplace.NDec. Every accessor
' needs the tableC_ZaiBumonHojoZandaka field to refer to the owning table before it is used.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonHojoZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of the KashikataHasseiGaku5 cell. The getter fetches the stored Object and
        ''' hands it to NullReplace.NDec, so whatever NDec returns for the stored value is what
        ''' callers see. The setter writes straight into the same cell.
        ''' </summary>
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                ' Only InvalidCastException is caught and translated. An ArgumentException from a
                ' column name the table lacks, or a DeletedRowInaccessibleException from a deleted
                ' row, escapes unwrapped.
                Try
                    ' Indexing by the ColumnName string makes DataRow search the table's Columns
                    ' collection on every call. Without a version argument the indexer reads the
                    ' Default version, which is the Proposed value while the row is inside
                    ' BeginEdit and the Current value otherwise.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    ' The original cast failure is kept as InnerException, so the conversion that
                    ' failed stays visible when the StrongTypingException is logged or inspected.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning a Decimal boxes it into the cell. This raises the table's
                ' ColumnChanging and ColumnChanged events, and an Unchanged row becomes Modified,
                ' so later change tracking sees the write. A ReadOnly column would reject the
                ' assignment with ReadOnlyException.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the HasseiGaku5 cell, with no conversion. It is the form to use when an
        ''' empty cell must be told apart from a stored amount, because DBNull.Value comes back as
        ''' is rather than being passed through NDec.
        ''' </summary>
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Lets callers clear the cell by assigning DBNull.Value, which the Decimal setter
                ' cannot do. Any other Object is converted by DataColumn to the column's DataType,
                ' and a value it cannot convert raises ArgumentException instead of being stored.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Shares its single cell with NHasseiGaku5, so there is no separate storage to keep in
        ''' sync. For example, after HasseiGaku5 = 1500.5D, NHasseiGaku5 returns the boxed Decimal
        ''' 1500.5, and this getter returns NDec applied to that same object.
        ''' </summary>
        Public Property HasseiGaku5() As Decimal
            Get
                Try
                    ' Same read path as the other Decimal getters: raw cell first, then NDec. A
                    ' change to how NDec treats DBNull changes every Decimal property in this
                    ' class at once.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writes through the same column object the getter reads, so a value set here is
                ' immediately what both HasseiGaku5 and NHasseiGaku5 observe.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the Zandaka5 cell. Reading it never throws StrongTypingException, because
        ''' no conversion happens here.
        ''' </summary>
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Assigning DBNull.Value here empties the cell that Zandaka5 reads. The Decimal
                ' getter then receives DBNull.Value and passes it to NDec.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka5, paired with NZandaka5 on one cell. When copying this pattern
        ''' for a new group, the getter and the setter must both name the same Column property, or
        ''' reads and writes would land on different cells.
        ''' </summary>
        Public Property Zandaka5() As Decimal
            Get
                Try
                    ' Conversion happens on every read. The result is not cached, so a value
                    ' written through NZandaka5 in between is picked up at once.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal write cannot store DBNull, so once this setter runs the cell holds a
                ' value until NZandaka5 is used to clear it.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku6. It exposes exactly what a fill or a merge placed in the
        ''' cell, before any NDec handling.
        ''' </summary>
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Used when the caller holds an untyped value, such as one read from another
                ' DataRow. It is passed to the indexer unchanged, and DataColumn conversion
                ' applies.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku6. Worked example: after NKarikataHasseiGaku6 = 200D,
        ''' this getter hands the boxed 200 to NDec.
        ''' </summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    ' Because the indexer is used without a DataRowVersion, reading a row whose
                    ' state is Deleted throws before NDec is reached, and that exception is not
                    ' caught below.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Triggers the table's column-change events for KarikataHasseiGaku6. Handlers
                ' there can see or veto the new value before it is committed to the row.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KashikataHasseiGaku6. Each group repeats this N-prefixed view alongside
        ''' its Decimal view.
        ''' </summary>
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Clearing with DBNull.Value here is the only way shown in this group to return
                ' the KashikataHasseiGaku6 cell to empty.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku6, reading the same cell as NKashikataHasseiGaku6.
        ''' The getter wraps only cast failures.
        ''' </summary>
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Setting 0D stores a real zero, which NKashikataHasseiGaku6 reports as a boxed
                ' Decimal rather than DBNull.Value. Zero and empty stay distinguishable through
                ' the raw view even if they look alike through the Decimal view.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku6. Compare it with DBNull.Value before arithmetic when an empty
        ''' cell must be handled differently from a stored amount.
        ''' </summary>
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Values written here bypass any Decimal typing at compile time, so a wrong type
                ' surfaces only at run time, as an ArgumentException from DataColumn.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku6, built on the same Try, NDec and StrongTypingException steps
        ''' as every other Decimal getter in this class.
        ''' </summary>
        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing here and then calling RejectChanges on the row restores the Original
                ' value. Both views then report that restored cell.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka6. It returns the boxed value or DBNull.Value exactly as stored.
        ''' </summary>
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Accepts DBNull.Value or any value DataColumn can convert. Either way, the
                ' Decimal view Zandaka6 reads the result on its next access.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka6. Callers get a Decimal through NDec instead of handling Object
        ''' and DBNull themselves.
        ''' </summary>
        Public Property Zandaka6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing inside a BeginEdit block changes only the Proposed version until
                ' EndEdit. Reads through either view during the edit see the Proposed value.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku7. The group 7 accessors follow the same order and pairing
        ''' as group 6.
        ''' </summary>
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku7. An exception other than InvalidCastException from
        ''' the indexer or from NDec passes straight to the caller.
        ''' </summary>
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KashikataHasseiGaku7. It performs no conversion, so it is the cheaper
        ''' choice when the value is only being copied to another row.
        ''' </summary>
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku7. Example: after NKashikataHasseiGaku7 = 75D, this
        ''' getter returns NDec applied to the boxed 75.
        ''' </summary>
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku7, paired with HasseiGaku7 on one cell.
        ''' </summary>
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku7. The column is named explicitly through HasseiGaku7Column,
        ''' and that column object's ColumnName is what the indexer looks up.
        ''' </summary>
        Public Property HasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka7. A DBNull.Value written here is returned here unchanged.
        ''' </summary>
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka7. It completes group 7 with the same read and write path as
        ''' Zandaka6.
        ''' </summary>
        Public Property Zandaka7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku8, starting the group 8 set of accessors.
        ''' </summary>
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku8. Its getter and setter both target
        ''' KarikataHasseiGaku8Column, which keeps the pairing with NKarikataHasseiGaku8 intact.
        ''' </summary>
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KashikataHasseiGaku8. Assigning DBNull.Value through it is how this cell
        ''' is emptied.
        ''' </summary>
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku8. Reading it during a ColumnChanging handler for
        ''' this column still returns the value before the change, because the indexer has not
        ''' committed the new value yet.
        ''' </summary>
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku8. Writes through it are checked against the column's DataType,
        ''' not against Decimal.
        ''' </summary>
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku8, reading and writing the same cell as NHasseiGaku8.
        ''' </summary>
        Public Property HasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka8, returning the stored object or DBNull.Value as is.
        ''' </summary>
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka8. The setter boxes its argument, so the cell holds a Decimal
        ''' afterwards whatever it held before.
        ''' </summary>
        Public Property Zandaka8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku9, the first accessor of group 9.
        ''' </summary>
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku9. Each read repeats the name lookup and NDec; callers
        ''' in tight loops can read once into a local.
        ''' </summary>
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KashikataHasseiGaku9, sharing its cell with KashikataHasseiGaku9.
        ''' </summary>
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku9. Cast failures come back as StrongTypingException
        ''' with the cast error attached as InnerException.
        ''' </summary>
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku9. DBNull.Value is returned as is.
        ''' </summary>
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku9. A write here marks the row Modified if it was Unchanged.
        ''' </summary>
        Public Property HasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka9. It lets a caller clear the cell or copy a value across without
        ''' typing it.
        ''' </summary>
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka9, with the same read path and exception wrapping as the earlier
        ''' Zandaka properties.
        ''' </summary>
        Public Property Zandaka9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku10, starting group 10.
        ''' </summary>
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku10. Example: after KarikataHasseiGaku10 = 12.5D,
        ''' NKarikataHasseiGaku10 returns the boxed 12.5.
        ''' </summary>
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KashikataHasseiGaku10, paired with the Decimal property that follows.
        ''' </summary>
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku10. Its write raises the same table events as every
        ''' other setter here.
        ''' </summary>
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku10. It is the form to check for DBNull.Value before relying on the
        ''' Decimal view.
        ''' </summary>
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku10, reading through NDec like all the other Decimal getters.
        ''' </summary>
        Public Property HasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka10. Values are neither converted nor checked on read.
        ''' </summary>
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka10. Writes are visible at once through NZandaka10, since both use
        ''' Zandaka10Column.
        ''' </summary>
        Public Property Zandaka10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku11, starting group 11.
        ''' </summary>
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku11. Only InvalidCastException is wrapped; a missing
        ''' column still surfaces as ArgumentException.
        ''' </summary>
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KashikataHasseiGaku11. Assigning DBNull.Value through it empties the
        ''' cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku11, sharing the cell with NKashikataHasseiGaku11.
        ''' </summary>
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku11, returned exactly as stored.
        ''' </summary>
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku11. Its setter cannot store DBNull; NHasseiGaku11 is the way
        ''' to clear the cell.
        ''' </summary>
        Public Property HasseiGaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka11. Writes through it go through DataColumn conversion to the
        ''' column's DataType.
        ''' </summary>
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka11, the last complete pair in this stretch of accessors.
        ''' </summary>
        Public Property Zandaka11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KarikataHasseiGaku12, with the same pass-through getter and setter as the
        ''' other N-prefixed properties.
        ''' </summary>
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

    End Class

End Class
