' Exposes the amount cells of one typed DataRow through pairs of properties. In each pair, an
' Object property reads and writes the raw cell, DBNull included, and a Decimal property reads it
' through NullReplace.NDec and writes a boxed Decimal. Every accessor gets the column object from
' the row's tableC_ZaiGokeiKamokuZandaka member and indexes the row by that column's ColumnName,
' so both members of a pair share one cell and a write through either is seen at once by the
' other. No call order is needed between properties, but each of them depends on that table member
' being set.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiGokeiKamokuZandakaRow
        Inherits DataRow


        ''' <summary>
        ''' Decimal view of the Zandaka3 cell, the same cell that raw indexing by
        ''' Zandaka3Column.ColumnName reads and writes.
        ''' </summary>
        Public Property Zandaka3() As Decimal
            Get
                Try
                    ' The raw cell value, which is DBNull.Value for an empty cell, is handed to
                    ' NullReplace.NDec and its result is returned as the property's Decimal; what
                    ' an empty cell yields is decided inside NDec, not here.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3Column.ColumnName))
                Catch e As InvalidCastException
                    ' The message says the value is DBNull and cannot be got, but this runs for
                    ' every InvalidCastException from the conversion, whatever its cause; the
                    ' original exception is kept as InnerException for diagnosis.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified; for example,
                ' Zandaka3 = 2500D leaves the boxed 2500 in the cell until RejectChanges or
                ' another write.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object counterpart of KarikataHasseiGaku4; it skips NullReplace.NDec, so callers can
        ''' test for DBNull.Value before trusting a number.
        ''' </summary>
        Public Property NKarikataHasseiGaku4() As Object
            Get
                ' Returns the row's default version: the proposed value while an edit begun with
                ' BeginEdit is open, otherwise the current value; a deleted row throws
                ' DeletedRowInaccessibleException instead.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Accepts any Object, so this is how DBNull.Value is put back into the cell; the
                ' DataRow indexer checks the value against the column's DataType and throws
                ' ArgumentException for what it cannot convert, so a bad value fails here rather
                ' than on a later read.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: after NKarikataHasseiGaku4 = 1200.5D, this getter passes the boxed 1200.5 to
        ''' NullReplace.NDec and returns its Decimal result.
        ''' </summary>
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try
                    ' The column name is read from the column object on every call, so the lookup
                    ' follows that column even if its ColumnName has been changed.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal cannot be DBNull, so this setter always stores a number; clearing the
                ' cell needs NKarikataHasseiGaku4 = DBNull.Value.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku4() As Object
            Get
                ' An empty cell comes back as DBNull.Value, not Nothing, so an Is Nothing test is
                ' False for it; use IsDBNull or compare with DBNull.Value.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Setting a column whose ReadOnly flag is True throws ReadOnlyException here, in
                ' this setter and in the Decimal setter alike.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try
                    ' Nothing is cached: every read indexes the row again, so it reflects any
                    ' write made through NKashikataHasseiGaku4 or the raw indexer since the last
                    ' read.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is wrapped; any other exception type raised inside
                    ' the Try reaches the caller unchanged.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The value is boxed as given; for example, KashikataHasseiGaku4 = -300D stores
                ' -300 with its sign, because nothing in this setter checks sign or range.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the HasseiGaku4 cell; reading it never calls NullReplace.NDec, so it
        ''' cannot raise StrongTypingException.
        ''' </summary>
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view sharing its cell with NHasseiGaku4; after NHasseiGaku4 = DBNull.Value, the
        ''' result of this getter is whatever NullReplace.NDec gives for DBNull.Value.
        ''' </summary>
        Public Property HasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' While the row is inside BeginEdit, this write goes to the proposed version and
                ' is only committed by EndEdit; CancelEdit discards it.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Setting DBNull.Value here on a column whose AllowDBNull is False is rejected with
        ''' NoNullAllowedException.
        ''' </summary>
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka4() As Decimal
            Get
                Try
                    ' Indexing by name searches the table's column collection on each call, so the
                    ' lookup is repeated for every read rather than held from an earlier call.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Example: Zandaka4 = 0D stores the number zero, which NZandaka4 returns as a
                ' boxed 0, not as DBNull.Value.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the KarikataHasseiGaku5 cell; a value set here is visible at once through
        ''' KarikataHasseiGaku5 because both index the same column.
        ''' </summary>
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try
                    ' The result comes from NullReplace.NDec applied to the default row version,
                    ' so during an open edit it reflects the proposed value, not the committed
                    ' one.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A write here can be undone with the row's RejectChanges until AcceptChanges is
                ' called, since the DataRow keeps the original version.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku5() As Object
            Get
                ' On a deleted row this getter throws DeletedRowInaccessibleException; the
                ' original value is only reachable by indexing with DataRowVersion.Original.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try
                    ' Same conversion path as the other Decimal getters: raw cell, then
                    ' NullReplace.NDec, with an InvalidCastException rethrown as
                    ' StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Example: KashikataHasseiGaku5 = 75.125D keeps all three decimals, since the
                ' boxed Decimal is stored without any rounding in this setter.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku5; use it when an empty cell must stay distinguishable from a
        ''' stored number.
        ''' </summary>
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku5() As Decimal
            Get
                Try
                    ' Both this getter and NHasseiGaku5 read the same cell, so the two can only
                    ' disagree in how DBNull.Value is presented, never in the number stored.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5Column.ColumnName) = Value
            End Set
        End Property

        Public Property NZandaka5() As Object
            Get
                ' Returns the boxed cell content as is; the caller must unbox or convert it before
                ' doing arithmetic.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka5() As Decimal
            Get
                Try
                    ' A StrongTypingException thrown here carries the InvalidCastException as
                    ' InnerException; catch StrongTypingException to handle a failed read of
                    ' Zandaka5.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing through the indexer raises ColumnChanging before storing, so a handler
                ' there may still reject the value before it reaches the cell.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the KarikataHasseiGaku6 cell; setting it to a boxed Decimal gives the
        ''' same cell content as setting KarikataHasseiGaku6.
        ''' </summary>
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    ' The column is found through the KarikataHasseiGaku6Column member of the
                    ' table, so renaming that member breaks every accessor of this column
                    ' together.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku6() As Object
            Get
                ' Returns DBNull.Value for an empty cell; code that casts this result straight to
                ' Decimal would throw InvalidCastException.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    ' Example: if NKashikataHasseiGaku6 holds the boxed 40, NullReplace.NDec
                    ' receives the boxed 40 and this getter returns its result as a Decimal.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Always writes a number; to empty the cell again, set NKashikataHasseiGaku6 =
                ' DBNull.Value.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' The indexer converts the given Object to the column's DataType on write, so a
                ' value it cannot convert fails here with ArgumentException.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    ' Only InvalidCastException is turned into StrongTypingException; a deleted
                    ' row still surfaces as DeletedRowInaccessibleException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6Column.ColumnName) = Value
            End Set
        End Property

        Public Property NZandaka6() As Object
            Get
                ' Raw access to the Zandaka6 cell, including DBNull.Value for an empty cell.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka6() As Decimal
            Get
                Try
                    ' Each call indexes the row again, so two reads with a write between them
                    ' return different values.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the KarikataHasseiGaku7 cell, the counterpart of the Decimal property
        ''' that follows.
        ''' </summary>
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    ' Goes through NullReplace.NDec exactly as the column-6 getters do; only the
                    ' column object differs.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Example: KarikataHasseiGaku7 = 1000D on an Unchanged row stores 1000 and turns
                ' the row's RowState to Modified.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Any Object is passed to the indexer; whether a non-Decimal value is accepted
                ' depends on the column's DataType, not on this setter.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    ' The default row version is read, so during BeginEdit this shows the proposed
                    ' value.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku7; reading it never wraps an exception.
        ''' </summary>
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku7() As Decimal
            Get
                Try
                    ' The Japanese message is fixed; the InnerException, not the message, tells
                    ' the real cause of the failed cast.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Empty cells come back as DBNull.Value; test for it before unboxing.
        ''' </summary>
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka7() As Decimal
            Get
                Try
                    ' Reads the Zandaka7 cell through the table's Zandaka7Column, the same cell
                    ' that NZandaka7 exposes.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of KarikataHasseiGaku8, paired with the Decimal property below.
        ''' </summary>
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    ' NullReplace.NDec receives the raw cell, DBNull.Value included, and its
                    ' result becomes the property's value.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Setting DBNull.Value here is how the column-8 cell is emptied again; the Decimal setter
        ''' cannot do it.
        ''' </summary>
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    ' An InvalidCastException from the conversion is rethrown as
                    ' StrongTypingException with the original kept inside.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of HasseiGaku8, for callers that need to tell an empty cell from a number.
        ''' </summary>
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Example: HasseiGaku8 = 12.5D followed by RejectChanges restores the cell's
                ' original value.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the default row version of the Zandaka8 cell as Object.
        ''' </summary>
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka8() As Decimal
            Get
                Try
                    ' Every read indexes the row again, so there is no stale copy to refresh after
                    ' a write.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of KarikataHasseiGaku9; a deleted row makes both getter and setter throw.
        ''' </summary>
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    ' Same path as the other Decimal getters: the raw cell goes through
                    ' NullReplace.NDec, and an InvalidCastException becomes StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of KashikataHasseiGaku9, sharing its cell with the Decimal property below.
        ''' </summary>
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The setter stores the boxed Decimal as is; it does no rounding, sign check or
                ' range check.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku9; DBNull.Value is returned for an empty cell, not Nothing.
        ''' </summary>
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the Zandaka9 cell; assigning DBNull.Value here empties it.
        ''' </summary>
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka9() As Decimal
            Get
                Try
                    ' The result is whatever NullReplace.NDec gives for the current or proposed
                    ' cell value.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of the KarikataHasseiGaku10 cell.
        ''' </summary>
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try
                    ' Converts the cell through NullReplace.NDec; only InvalidCastException is
                    ' turned into StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of the KashikataHasseiGaku10 cell; an empty cell reads as DBNull.Value.
        ''' </summary>
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Writing DBNull.Value here empties the cell, unless the column's AllowDBNull is
                ' False.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

    End Class

End Class
