' Gives typed access to the cells of one row in the dataset's table, where each column is handled
' separately and the columns repeat in numbered sets. Most columns appear twice: an N-prefixed
' Object property that reads and writes the raw cell, DBNull included, and a Decimal property
' whose getter passes the cell through NullReplace.NDec. Both members of a pair reach the same
' cell, using the column name taken from the row's table field, so a write through one shows at
' once in a read through the other. Decimal getters turn an InvalidCastException into a
' StrongTypingException; other exceptions pass through unchanged.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Decimal view of the Koteihi10 cell, so callers get a Decimal instead of the Object that
        ''' the row indexer hands back.
        ''' </summary>
        Public Property Koteihi10() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer or
                ' from NDec reaches the caller unchanged, for example
                ' DeletedRowInaccessibleException when the row has been deleted.
                Try 
                    ' The column name is read from the table field's column object on every call,
                    ' and the row indexer then finds the cell by that name. The whole Return
                    ' expression sits inside the Try, including any implicit conversion of NDec's
                    ' result to Decimal that Option Strict Off allows, so a cast failure there is
                    ' wrapped too.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10Column.ColumnName))
                Catch e As System.InvalidCastException
                    ' The message string is passed on as it stands, and the caught exception
                    ' becomes the inner exception so the original cast failure is still available.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and stored through DataRow's indexer. The table's
                ' ColumnChanging and ColumnChanged events therefore fire, and a handler can
                ' inspect or reject the new value.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object view of the Hendohi10 cell: the getter returns exactly what the row holds,
        ''' DBNull.Value included, so a caller can test for an empty cell before asking Hendohi10
        ''' for a number.
        ''' </summary>
        Public Property NHendohi10() As Object
            Get
                ' No conversion or wrapping happens here, so this getter cannot raise
                ' StrongTypingException. An empty cell comes back as DBNull.Value, which
                ' Convert.IsDBNull detects.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10Column.ColumnName)
            End Get
            Set
                ' Any Object may be assigned. DataRow converts it to the column's data type and
                ' raises ArgumentException if it cannot, and it accepts DBNull.Value only when the
                ' column allows nulls.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its cell with NHendohi10. After Hendohi10 = 3D, NHendohi10 returns a boxed 3D.
        ''' After NHendohi10 = DBNull.Value, reading Hendohi10 yields whatever NullReplace.NDec
        ''' returns for DBNull.
        ''' </summary>
        Public Property Hendohi10() As Decimal
            Get
                Try 
                    ' While the row is between BeginEdit and EndEdit, the indexer reads the
                    ' proposed value rather than the current one, so this getter sees uncommitted
                    ' edits.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' A Decimal can never be DBNull, so this setter always stores a number; to empty
                ' the cell, assign DBNull.Value through NHendohi10.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of KoteihiRuikei10, paired with the Decimal property below; the two differ
        ''' only in how they handle types, not in which cell they touch.
        ''' </summary>
        Public Property NKoteihiRuikei10() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No property here computes one column from another: this getter reads only the
        ''' KoteihiRuikei10 cell and derives nothing from Koteihi10 or any other column.
        ''' </summary>
        Public Property KoteihiRuikei10() As Decimal
            Get
                Try 
                    ' If NDec, or the conversion of its result, throws InvalidCastException, the
                    ' caller sees a StrongTypingException with that exception inside.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Storing 500D here makes a boxed 500D visible through NKoteihiRuikei10
                ' immediately, and no other column of the row changes.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use this Object view when an empty cell must be told apart from a number, because it
        ''' returns DBNull.Value untouched.
        ''' </summary>
        Public Property NHendohiRuikei10() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal counterpart of NHendohiRuikei10. It raises StrongTypingException only by
        ''' wrapping an InvalidCastException thrown while reading and converting.
        ''' </summary>
        Public Property HendohiRuikei10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Assigning to a column marked ReadOnly makes DataRow raise ReadOnlyException;
                ' this setter does not catch it.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Opens the 11 set of eight columns: KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku,
        ''' Zandaka, Koteihi, Hendohi, KoteihiRuikei and HendohiRuikei. Each is exposed as an Object
        ''' property and a Decimal property.
        ''' </summary>
        Public Property NKarikataHasseiGaku11() As Object
            Get
                ' Returns the raw cell. Because the lookup is by name, it goes through the table's
                ' column collection on each access.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                ' A value of another type, such as the Integer 100, is converted by DataRow to the
                ' column's data type when stored, so KarikataHasseiGaku11 then reads the converted
                ' value.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku11, with the same NDec path and exception wrapping as
        ''' the other Decimal properties.
        ''' </summary>
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object view of KashikataHasseiGaku11; it is the only way in this pair to store
        ''' DBNull.Value.
        ''' </summary>
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores and reads only its own cell: changing KashikataHasseiGaku11 leaves HasseiGaku11
        ''' and Zandaka11 as they were.
        ''' </summary>
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of HasseiGaku11; whatever is assigned is validated by DataRow against the
        ''' column, not by this property.
        ''' </summary>
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with KarikataHasseiGaku11 set to 300 and KashikataHasseiGaku11 set to 100,
        ''' HasseiGaku11 still returns whatever its own cell holds, because nothing here combines
        ''' the two.
        ''' </summary>
        Public Property HasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Zandaka11; reading it never triggers NDec.
        ''' </summary>
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Zandaka11. Reads run the cell through NullReplace.NDec; writes box the
        ''' Decimal into the same cell that NZandaka11 exposes.
        ''' </summary>
        Public Property Zandaka11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Koteihi11, returning and storing the raw cell.
        ''' </summary>
        Public Property NKoteihi11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Koteihi11. A cast failure while reading surfaces as
        ''' StrongTypingException.
        ''' </summary>
        Public Property Koteihi11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Hendohi11; paired with Hendohi11, with one cell behind both.
        ''' </summary>
        Public Property NHendohi11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Hendohi11. Writes through it raise the table's column-change events like
        ''' any DataRow assignment.
        ''' </summary>
        Public Property Hendohi11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of KoteihiRuikei11; it holds its own stored figure and is not derived from
        ''' Koteihi11.
        ''' </summary>
        Public Property NKoteihiRuikei11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KoteihiRuikei11, read through NDec inside the same Try and Catch as the
        ''' other Decimal getters.
        ''' </summary>
        Public Property KoteihiRuikei11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of HendohiRuikei11, the last raw accessor of the 11 set.
        ''' </summary>
        Public Property NHendohiRuikei11() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of HendohiRuikei11. After RejectChanges on the row, this returns the value
        ''' as it was before the uncommitted writes.
        ''' </summary>
        Public Property HendohiRuikei11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Opens the 12 set, laid out like the 11 set, with the same Object and Decimal pairing and
        ''' the same exception wrapping.
        ''' </summary>
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku12. As with all DataRow writes, concurrent setters on
        ''' the same table need outside synchronization.
        ''' </summary>
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of KashikataHasseiGaku12, returning DBNull.Value when the cell is empty.
        ''' </summary>
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku12; its setter cannot clear the cell, only replace it
        ''' with a number.
        ''' </summary>
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of HasseiGaku12.
        ''' </summary>
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of HasseiGaku12, independent of the 12-set amount columns above it.
        ''' </summary>
        Public Property HasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Zandaka12; an invalid assignment fails inside DataRow with
        ''' ArgumentException.
        ''' </summary>
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Zandaka12, reading and writing the cell behind NZandaka12.
        ''' </summary>
        Public Property Zandaka12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Koteihi12.
        ''' </summary>
        Public Property NKoteihi12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Koteihi12, with the NDec read path and StrongTypingException wrapping.
        ''' </summary>
        Public Property Koteihi12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Hendohi12; assigning DBNull.Value here empties the cell that Hendohi12
        ''' reads.
        ''' </summary>
        Public Property NHendohi12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Hendohi12.
        ''' </summary>
        Public Property Hendohi12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of KoteihiRuikei12, returning the stored figure as it stands.
        ''' </summary>
        Public Property NKoteihiRuikei12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KoteihiRuikei12; nothing here adds earlier sets' values into it.
        ''' </summary>
        Public Property KoteihiRuikei12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of HendohiRuikei12.
        ''' </summary>
        Public Property NHendohiRuikei12() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of HendohiRuikei12, the last Decimal accessor of the 12 set.
        ''' </summary>
        Public Property HendohiRuikei12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Opens the 13 set, whose accessors follow the same Object and Decimal pattern.
        ''' </summary>
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku13, going through NullReplace.NDec on read.
        ''' </summary>
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of KashikataHasseiGaku13.
        ''' </summary>
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku13; a cast failure surfaces as StrongTypingException
        ''' with the cause as inner exception.
        ''' </summary>
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of HasseiGaku13.
        ''' </summary>
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of HasseiGaku13, independent of the two amount columns before it.
        ''' </summary>
        Public Property HasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Zandaka13, exposing DBNull.Value untouched.
        ''' </summary>
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Zandaka13, sharing its cell with NZandaka13.
        ''' </summary>
        Public Property Zandaka13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Koteihi13.
        ''' </summary>
        Public Property NKoteihi13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Koteihi13; a write boxes the value and goes through DataRow validation.
        ''' </summary>
        Public Property Koteihi13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of Hendohi13.
        ''' </summary>
        Public Property NHendohi13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Hendohi13, read through NDec inside the usual Try.
        ''' </summary>
        Public Property Hendohi13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of KoteihiRuikei13, returning and storing the raw cell like the other
        ''' N-prefixed properties.
        ''' </summary>
        Public Property NKoteihiRuikei13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
