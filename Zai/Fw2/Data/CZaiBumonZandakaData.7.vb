' Gives typed access to amount columns of a DataRow with two properties per column. An N-prefixed
' Object property reads and writes the raw cell, DBNull included, and a Decimal property reads the
' cell through NullReplace.NDec and writes a Decimal straight back. Both properties of a pair
' index the row by the ColumnName of the matching column object on tableC_ZaiBumonZandaka, so they
' share one cell and a write through either is seen by the other. No property keeps state of its
' own or needs a call order, because every value lives in the DataRow. The column names repeat one
' pattern under numeric suffixes from 7 to 11.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class CZaiBumonZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Reads through NullReplace.NDec instead of casting directly. How a DBNull cell becomes a
        ''' Decimal, or is refused, is therefore decided by that helper and not by this property.
        ''' </summary>
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer or
                ' from NDec passes through as is, such as the ArgumentException DataRow raises for
                ' a column name its table lacks.
                Try
                    ' With Option Strict Off, converting NDec's result to the Decimal return type
                    ' may happen at run time. A failure there also surfaces as
                    ' InvalidCastException inside this Try.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    ' Rewrapping keeps the original exception as InnerException, so a caller
                    ' catching StrongTypingException can still inspect the underlying cast
                    ' failure. The message says the value is DBNull and cannot be obtained.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell, and the DataRow indexer then applies the
                ' column's own type and constraints. It also raises the table's ColumnChanging and
                ' ColumnChanged events, so handlers on the table run on every assignment made
                ' here.
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw counterpart of HasseiGaku7. It returns whatever object the cell holds, DBNull.Value
        ''' included, with no conversion and no exception for an empty cell, so callers that must
        ''' tell an empty cell from a stored value use this property.
        ''' </summary>
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HasseiGaku7Column.ColumnName)
            End Get
            Set
                ' Accepts any object, so assigning DBNull.Value here is how a caller empties the
                ' cell. The Decimal setter of HasseiGaku7 cannot do that, because its value is
                ' always a Decimal.
                Me(tableC_ZaiBumonZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: after NHasseiGaku7 = 250.75D, this getter hands the stored value to NDec and
        ''' returns its result. After NHasseiGaku7 = DBNull.Value, it returns whatever NDec yields
        ''' for DBNull, or throws StrongTypingException if that step raises InvalidCastException.
        ''' </summary>
        Public Property HasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes the same cell that NHasseiGaku7 reads, so that getter afterwards returns
                ' the value stored here rather than any earlier DBNull.
                Me(tableC_ZaiBumonZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Reading this never throws for an empty cell, so IsDBNull(NZandaka7) is the way to learn
        ''' whether the cell is empty before relying on Zandaka7.
        ''' </summary>
        Public Property NZandaka7() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.Zandaka7Column.ColumnName)
            End Get
            Set
                ' The indexer still enforces column settings on this untyped write. A ReadOnly
                ' column raises ReadOnlyException, and a column that disallows DBNull can reject
                ' DBNull.Value.
                Me(tableC_ZaiBumonZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the same cell as NZandaka7. Callers that cannot accept whatever NDec
        ''' does with DBNull should check NZandaka7 first.
        ''' </summary>
        Public Property Zandaka7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.Zandaka7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' On a row already in a table and in the Unchanged state, this assignment moves
                ' RowState to Modified. A later GetChanges call or adapter update therefore
                ' includes the row.
                Me(tableC_ZaiBumonZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to the HaifuHasseiGaku7 cell. An assignment here and one through
        ''' HaifuHasseiGaku7 overwrite each other, because both go to the same column name.
        ''' </summary>
        Public Property NHaifuHasseiGaku7() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter reads the Default row version. Between BeginEdit and EndEdit that is the
        ''' proposed value, so a caller editing the row sees its own pending write here.
        ''' </summary>
        Public Property HaifuHasseiGaku7() As Decimal
            Get
                Try
                    ' The column is looked up by its name string on every read. A column renamed
                    ' in the table without a matching ColumnName on the column object would break
                    ' this lookup, not the compile.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' RejectChanges on the row restores the value that was current before this
                ' assignment, and AcceptChanges makes it the new original.
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku7. Like every N property, it is typed Object, so the caller
        ''' receives the stored object and must convert it itself.
        ''' </summary>
        Public Property NHaifuRuikeiGaku7() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku7Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read path as the other Decimal properties: raw cell, then NDec, with a cast failure
        ''' rewrapped as StrongTypingException.
        ''' </summary>
        Public Property HaifuRuikeiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Passing a Decimal means the stored value keeps its scale. Assigning 1.50D stores
                ' 1.50, which NHaifuRuikeiGaku7 returns as written if the column keeps Decimal
                ' values.
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Begins the suffix-8 group, which follows the same pairing of an Object property and a
        ''' Decimal property over one shared cell.
        ''' </summary>
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                ' Any object is passed to the indexer unchecked here. A value the column's
                ' DataType cannot hold is refused by DataRow, not by this setter.
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku8. Reads through NullReplace.NDec, so an empty cell is
        ''' handled by that helper.
        ''' </summary>
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    ' Raised only when the conversion step fails. A missing or deleted cell raises
                    ' its own DataRow exception instead.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to KashikataHasseiGaku8, sharing its cell with the Decimal property that
        ''' follows.
        ''' </summary>
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    ' Example: if NKashikataHasseiGaku8 holds 1000D, this returns NDec's result
                    ' for that boxed 1000. Setting KashikataHasseiGaku8 = 0D later makes both
                    ' properties report the new value.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw HasseiGaku8 cell, needed wherever an empty cell must stay distinguishable from any
        ''' Decimal.
        ''' </summary>
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Each assignment fires the table's column-change events even when the new Decimal
                ' equals the old one, since this setter does no comparison first.
                Me(tableC_ZaiBumonZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to Zandaka8. Writing DBNull.Value here, then reading Zandaka8, sends DBNull
        ''' through NDec.
        ''' </summary>
        Public Property NZandaka8() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.Zandaka8Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka8 with the same conversion and rewrap rules as the other Decimal
        ''' getters.
        ''' </summary>
        Public Property Zandaka8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.Zandaka8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuHasseiGaku8. It shares a cell with HaifuHasseiGaku8, so both must be
        ''' kept on the same column name if either is changed.
        ''' </summary>
        Public Property NHaifuHasseiGaku8() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku8() As Decimal
            Get
                Try
                    ' A non-Decimal object stored through NHaifuHasseiGaku8 reaches NDec here. If
                    ' that object cannot become a Decimal, the caller sees StrongTypingException.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku8, typed Object so that DBNull can be both read and
        ''' written.
        ''' </summary>
        Public Property NHaifuRuikeiGaku8() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku8Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku8() As Decimal
            Get
                Try
                    ' Decimal read of HaifuRuikeiGaku8 via NDec, rewrapping only
                    ' InvalidCastException.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Begins the suffix-9 group, built on the same pattern.
        ''' </summary>
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    ' Reads the Default version of KarikataHasseiGaku9, so a pending edit is what
                    ' is returned.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to KashikataHasseiGaku9. Assigning Nothing or DBNull.Value here goes straight
        ''' to the indexer without conversion.
        ''' </summary>
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    ' Decimal read of KashikataHasseiGaku9. Only a cast failure is turned into
                    ' StrongTypingException.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HasseiGaku9, useful for copying the cell as is, DBNull included, into
        ''' another row.
        ''' </summary>
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes a Decimal into the shared HasseiGaku9 cell, so a DBNull previously
                ' visible through NHasseiGaku9 is replaced.
                Me(tableC_ZaiBumonZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to Zandaka9. Reading it never calls NDec and never throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property NZandaka9() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.Zandaka9Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.Zandaka9Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka9() As Decimal
            Get
                Try
                    ' Example: with NZandaka9 set to 12.3D, this returns NDec's result for 12.3.
                    ' With the cell empty, the outcome depends on NDec's handling of DBNull.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.Zandaka9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuHasseiGaku9, paired with the Decimal property below over one column.
        ''' </summary>
        Public Property NHaifuHasseiGaku9() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' On an Unchanged row in a table, this write turns RowState to Modified, as the
                ' other setters do.
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku9.
        ''' </summary>
        Public Property NHaifuRuikeiGaku9() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku9Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku9() As Decimal
            Get
                Try
                    ' Decimal read of HaifuRuikeiGaku9 through NDec with the usual exception
                    ' rewrap.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Begins the suffix-10 group, built on the same pattern.
        ''' </summary>
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try
                    ' Decimal read of KarikataHasseiGaku10. An exception other than
                    ' InvalidCastException escapes unwrapped.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to KashikataHasseiGaku10, writable with DBNull.Value to empty the cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HasseiGaku10.
        ''' </summary>
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku10() As Decimal
            Get
                Try
                    ' Decimal read of HasseiGaku10, whose cell is shared with NHasseiGaku10.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to Zandaka10. Between BeginEdit and EndEdit it reports the proposed value.
        ''' </summary>
        Public Property NZandaka10() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.Zandaka10Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.Zandaka10Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.Zandaka10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The indexer enforces the column's constraints at assignment, so an invalid write
                ' fails here rather than later.
                Me(tableC_ZaiBumonZandaka.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuHasseiGaku10.
        ''' </summary>
        Public Property NHaifuHasseiGaku10() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku10() As Decimal
            Get
                Try
                    ' Decimal read of HaifuHasseiGaku10 with the same NDec path and rewrap.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku10.
        ''' </summary>
        Public Property NHaifuRuikeiGaku10() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku10Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku10() As Decimal
            Get
                Try
                    ' Decimal read of HaifuRuikeiGaku10. A non-numeric object stored through the N
                    ' property ends up as StrongTypingException if NDec cannot convert it.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Begins the suffix-11 group, built on the same pattern.
        ''' </summary>
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try
                    ' Decimal read of KarikataHasseiGaku11 via NDec.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to KashikataHasseiGaku11.
        ''' </summary>
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try
                    ' Decimal read of KashikataHasseiGaku11, rewrapping only cast failures.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to HasseiGaku11.
        ''' </summary>
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku11() As Decimal
            Get
                Try
                    ' Decimal read of HasseiGaku11 from the cell that NHasseiGaku11 also reads and
                    ' writes.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.HasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to Zandaka11, the only way to see whether the cell holds DBNull.
        ''' </summary>
        Public Property NZandaka11() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.Zandaka11Column.ColumnName)
            End Get
            Set
                Me(tableC_ZaiBumonZandaka.Zandaka11Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka11() As Decimal
            Get
                Try
                    ' Decimal read of Zandaka11 through NDec.
                    Return NullReplace.NDec(Me(tableC_ZaiBumonZandaka.Zandaka11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes the shared Zandaka11 cell and fires the table's column-change events.
                Me(tableC_ZaiBumonZandaka.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Raw access to the HaifuHasseiGaku11 cell, reading and writing DBNull.Value without
        ''' conversion.
        ''' </summary>
        Public Property NHaifuHasseiGaku11() As Object
            Get
                Return Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku11Column.ColumnName)
            End Get
            Set
                ' Like every N setter, this passes the object to the DataRow indexer, where the
                ' column's DataType and constraints decide whether it is accepted.
                Me(tableC_ZaiBumonZandaka.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
