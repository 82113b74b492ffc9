' Gives the typed row of the CZaiGokeiKamokuZandakaData data set paired accessors for its numbered
' amount columns, plus null helpers for its code, classification, ID and KessanNashi columns.
' Every member finds its column through the row's tableC_ZaiGokeiKamokuZandaka field and then
' reads or writes the row by that column's name, so that field must be set before any member is
' used. The Decimal properties pass the stored value through NDec from the imported NullReplace
' module, and they rethrow an InvalidCastException as StrongTypingException. The N-prefixed Object
' properties pass the raw stored value through, DBNull included. The Is...Null functions test a
' column for DBNull, and the Set...Null subs write DBNull to it.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits DataSet


    Partial Public Class C_ZaiGokeiKamokuZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku10. Both the getter and the setter look up the column
        ''' by its ColumnName string, so the row follows the name the table gives that column at run
        ''' time, not the spelling of this property.
        ''' </summary>
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                ' The Try covers both the indexer read and the NDec call. Whatever NDec returns
                ' for an empty or unusual cell is what the caller gets, and only an
                ' InvalidCastException is translated.
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    ' The original exception becomes the inner exception, so the cause survives
                    ' the rethrow. Other exception types pass through untouched.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is boxed into the row through the indexer. On an Unchanged row this
                ' moves RowState to Modified, and the table's ColumnChanging and ColumnChanged
                ' handlers run inside this setter.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Untyped counterpart of HasseiGaku10. It returns whatever the row holds, DBNull.Value
        ''' included, so callers can test for an empty cell without going through the exception path
        ''' of the Decimal property.
        ''' </summary>
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Accepts DBNull.Value to clear the column, or any value the column's DataType can
                ' take. A value the row cannot store in that column is rejected by the DataRow
                ' indexer with an ArgumentException.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as NHasseiGaku10, so a value written through either property can
        ''' be seen through the other. The two differ only in how they surface an empty cell and
        ''' what type they hand back.
        ''' </summary>
        Public Property HasseiGaku10() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal parameter cannot carry DBNull, so this setter always leaves a value in
                ' the column. To empty it, write DBNull.Value through NHasseiGaku10.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Raw view of Zandaka10. It lets a caller copy the cell to another row or to a command
        ''' parameter as it stands, with no conversion through NDec.
        ''' </summary>
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Example: if the Zandaka10 cell holds 1500, NDec receives 1500 and this returns 1500. If
        ''' the cell holds DBNull, the outcome rests on NDec alone: either the value it gives back,
        ''' or an InvalidCastException that the Catch turns into StrongTypingException.
        ''' </summary>
        Public Property Zandaka10() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Any handler the table has for column changes runs before this setter returns. An
                ' exception thrown by such a handler leaves this call unfinished.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The Karikata, Kashikata, HasseiGaku and Zandaka columns for 11, 12 and 13 repeat the
        ''' same N and Decimal pairing as the columns for 10. Only the column each member names
        ''' changes.
        ''' </summary>
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The column is resolved by name on every call. A row whose table lacks a column of that
        ''' name fails here with an ArgumentException from the indexer, not when the row is created.
        ''' </summary>
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    ' This message is the same fixed string that every Decimal getter here passes.
                    ' The inner exception and the stack trace are what show which column failed.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The object comes back as stored. Compare it with DBNull.Value, or test it with IsDBNull,
        ''' before casting it to a number.
        ''' </summary>
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing 0 stores a real zero, which IsNull treats as present. Only DBNull counts
                ' as empty to the Is...Null functions of this row.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku11() As Decimal
            Get
                Try
                    ' A getter call on a row that has been deleted from its table throws
                    ' DeletedRowInaccessibleException from the indexer, before NDec runs. This
                    ' Catch does not handle it.
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Reading through this property does not change RowState and raises no events. Only the
        ''' setter path marks the row as edited.
        ''' </summary>
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka11() As Decimal
            Get
                Try
                    ' Returning from inside the Try leaves the Catch as the only other way out of
                    ' the getter. No default value is returned on failure.
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Raw accessor for KarikataHasseiGaku12. Writing DBNull.Value here is the way to clear the
        ''' column from outside.
        ''' </summary>
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try
                    ' As with the other Decimal getters, the value comes from the current row
                    ' version. A value that has been set but not yet accepted is what gets read.
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' An edit made through this setter stays pending until AcceptChanges or
                ' RejectChanges is called on the row, table or data set. RejectChanges restores
                ' the value held before the edit.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku12() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Raw view of Zandaka12. Callers that only need to know whether the cell is filled can
        ''' test this value against DBNull.Value and skip the Decimal getter.
        ''' </summary>
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12Column.ColumnName) = Value
            End Set
        End Property

        Public Property Zandaka12() As Decimal
            Get
                Try
                    ' Example: a cell holding 0 comes back as 0 from here, exactly as a filled
                    ' value does. Only an empty cell depends on how NDec treats DBNull.
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same contract as KarikataHasseiGaku11 and KarikataHasseiGaku12, resolved against the
        ''' thirteenth Karikata column by name.
        ''' </summary>
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Writes through this property and through HasseiGaku13 go to the same cell. The most
        ''' recent write wins, whichever property made it.
        ''' </summary>
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property

        Public Property HasseiGaku13() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Last Decimal view in this part of the class. It shares its read path, its exception
        ''' translation and its write path with Zandaka10 through Zandaka12.
        ''' </summary>
        Public Property Zandaka13() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' True only when the current value is DBNull. Any other stored value, zero included,
        ''' counts as present.
        ''' </summary>
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so after this call IsGokeiCodeNull
        ''' returns True. The write goes through the indexer and marks an Unchanged row Modified
        ''' like any other assignment.
        ''' </summary>
        Public Sub SetGokeiCodeNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' GokeiCodeChar is a separate column from GokeiCode. Clearing one leaves the other as it
        ''' was, so a caller that wants both empty calls both Set subs.
        ''' </summary>
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeCharColumn.ColumnName)
        End Function

        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the current row version. On a row deleted from its table, IsNull raises
        ''' DeletedRowInaccessibleException instead of returning a result.
        ''' </summary>
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.GokeiHyojiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Fires the table's column change events just as a normal value write does, so handlers
        ''' see DBNull.Value as the proposed value.
        ''' </summary>
        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.YosoKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Whether this write is accepted depends on the column's AllowDBNull setting. When
        ''' AllowDBNull is False, ADO.NET raises NoNullAllowedException.
        ''' </summary>
        Public Sub SetYosoKbnNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.YosoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use before handing KariKashiKbn to code that cannot accept an empty cell.
        ''' </summary>
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KariKashiKbnColumn.ColumnName)
        End Function

        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KariKashiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same check as the other Kbn helpers, applied to the BSPLKbn column by name.
        ''' </summary>
        Public Function IsBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.BSPLKbnColumn.ColumnName)
        End Function

        Public Sub SetBSPLKbnNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.BSPLKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HyoKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clearing HyoKbn does not touch the other Kbn columns of the row. Each Set sub writes
        ''' exactly one cell.
        ''' </summary>
        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.LevelKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Only the current version is changed. The original version keeps its value until
        ''' AcceptChanges, so RejectChanges can bring back the cleared LevelKbn.
        ''' </summary>
        Public Sub SetLevelKbnNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.LevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.SeifuKbnColumn.ColumnName)
        End Function

        Public Sub SetSeifuKbnNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ShukeisakiNaibuID by column name, just as the other helpers do.
        ''' </summary>
        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.ShukeisakiNaibuIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' If a constraint or relation in the data set uses this column, writing DBNull is checked
        ''' against that constraint's rules.
        ''' </summary>
        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports DBNull in KishuZandaka. Zero is a stored value and returns False.
        ''' </summary>
        Public Function IsKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KishuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKishuZandakaNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KishuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The KessanNashi helpers below follow the order Karikata, Kashikata, HasseiGaku, Zandaka
        ''' for each number from 1 to 5. That order shows where a new helper for a set belongs.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            ' Puts DBNull.Value into KarikataHasseiGaku1KessanNashi through the indexer. The
            ' matching Is function then reports True.
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the Zandaka column of set 1 only. The other three columns of that set are tested
        ''' by their own functions.
        ''' </summary>
        Public Function IsZandaka1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka1KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears only the Karikata column of set 2, leaving the Kashikata, HasseiGaku and Zandaka
        ''' columns of that set as they were.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only while Zandaka2KessanNashi holds DBNull.
        ''' </summary>
        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' An edit made here stays pending in the row until AcceptChanges or RejectChanges, like
        ''' any other cell write.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Zandaka column of set 3 by its name through the table field.
        ''' </summary>
        Public Function IsZandaka3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka3KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' With AllowDBNull False on this column, the write raises NoNullAllowedException, as with
        ''' the other Set subs.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports DBNull for the Zandaka column of set 4.
        ''' </summary>
        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka4KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Writes DBNull to the Karikata column of set 5 and raises the table's column change
        ''' events.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other Is functions, this only reads: it neither changes RowState nor raises
        ''' events. Calling it inside a ColumnChanged handler does not set off that handler again.
        ''' </summary>
        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function

    End Class

End Class
