' Gives typed access to the monthly Karikata, Kashikata, Hassei and Zandaka amount cells of a
' C_ZaiBumonHojoZandakaRow through paired properties. In each pair, the N-prefixed property passes
' the raw Object through in both directions, DBNull included. The plain property returns the
' Decimal that NullReplace.NDec makes from the same cell and turns an InvalidCastException into a
' StrongTypingException. Both members of a pair look the cell up by the column name taken from the
' owning table object tableC_ZaiBumonHojoZandaka, so they share the row's own storage and nothing
' is cached in the row class. No call order is required, and no property computes one column from
' another, so the amounts are only as consistent as the code that writes them.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonHojoZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of the Zandaka11KessanNashi cell. Reads go through NullReplace.NDec and
        ''' writes store the Decimal as given. Every other Decimal property in this row has the same
        ''' shape.
        ''' </summary>
        Public Property Zandaka11KessanNashi As Decimal
            Get
                ' Only InvalidCastException is translated. Other failures from the row indexer
                ' pass through unchanged, for example DeletedRowInaccessibleException when the row
                ' has been deleted, or ArgumentException when the table has no column with this
                ' name.
                Try
                    ' The cell is fetched by name, not through the DataColumn object, so each read
                    ' does a name lookup and a renamed column is only caught here at run time. The
                    ' raw value, DBNull included, goes to NullReplace.NDec before anything is
                    ' returned.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The caught exception is kept as InnerException so the failing conversion
                    ' stays visible. The same message literal is repeated in every Decimal getter
                    ' of this row, so keep the copies identical if it changes.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Stores the value boxed as Decimal, so this setter can never put DBNull in the
                ' cell. Clearing an amount has to go through the matching N-prefixed property.
                ' Each write raises the table's ColumnChanging and ColumnChanged events, and
                ' outside an edit it marks an Unchanged row as Modified.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Untyped access to the KarikataHasseiGaku12KessanNashi cell, for callers that must see or
        ''' set DBNull. Nothing is converted or caught on this path.
        ''' </summary>
        Public Property NKarikataHasseiGaku12KessanNashi As Object
            Get
                ' Returns what the row holds for its default version, so an empty cell comes back
                ' as DBNull.Value rather than a number.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object is accepted at compile time. The DataRow converts it to the column's
                ' DataType and throws ArgumentException if it cannot, so a bad value fails here
                ' rather than in the Decimal getter.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads and writes the same cell as NKarikataHasseiGaku12KessanNashi, so a write through
        ''' either property is seen by the other. Setting this to 1500D and then reading the N
        ''' property gives back 1500 as stored in that column.
        ''' </summary>
        Public Property KarikataHasseiGaku12KessanNashi As Decimal
            Get
                ' The Try wraps both the cell lookup and the NullReplace.NDec call, so an
                ' InvalidCastException from either one reaches the same handler and leaves the
                ' getter the same way.
                Try
                    ' The row indexer returns Object and does no cast of its own, so the
                    ' conversion to Decimal happens inside NullReplace.NDec. Inside a BeginEdit
                    ' the default version read here is the proposed value, so an amount set
                    ' earlier in the same edit is already what NDec receives.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' StrongTypingException derives from System.Data.DataException. Code around
                    ' this getter that catches only InvalidCastException will not see the failure,
                    ' and has to catch StrongTypingException or DataException instead.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' There is no range or sign check, so negative amounts and zero are written
                ' exactly as given.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' This is the Object-typed partner of KashikataHasseiGaku12KessanNashi. Assigning
        ''' DBNull.Value here is how that cell is emptied, because the Decimal setter has no way to
        ''' store a missing amount.
        ''' </summary>
        Public Property NKashikataHasseiGaku12KessanNashi As Object
            Get
                ' Unlike KashikataHasseiGaku12KessanNashi, this getter makes no NullReplace.NDec
                ' call. On an empty cell the two can disagree: this one returns DBNull.Value, the
                ' other whatever NullReplace.NDec produces.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The value is written to the current version of the row. After AcceptChanges it
                ' also becomes the original value. A RejectChanges before that puts back what the
                ' cell held when the row was last accepted.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Worked example: writing -250D here stores -250, and reading
        ''' NKashikataHasseiGaku12KessanNashi afterwards returns -250 in the column's own type. Zero
        ''' is written the same way, so a stored 0 and a never-written cell only look different
        ''' through the N property.
        ''' </summary>
        Public Property KashikataHasseiGaku12KessanNashi As Decimal
            Get
                ' The handler always rethrows, so this getter has no path that returns a fallback
                ' number after a cast failure. A result comes only from NullReplace.NDec.
                Try
                    ' The column name is read from the table's column object on every call, not
                    ' copied into the row. A change to that DataColumn's ColumnName is therefore
                    ' used by the next read without any change here.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' An Integer or Long argument widens to Decimal before this line runs, so passing
                ' 7 stores 7D. A Double or Single argument does not convert implicitly when Option
                ' Strict is On.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Each month has its own Karikata, Kashikata, Hassei and Zandaka columns, and each setter
        ''' writes only its own cell. Nothing in this row derives HasseiGaku12KessanNashi from the
        ''' two amounts above it, so keeping them consistent is left to whoever fills the row.
        ''' </summary>
        Public Property NHasseiGaku12KessanNashi As Object
            Get
                ' A row fresh from NewRow holds the column's DefaultValue in this cell. That
                ' default is DBNull.Value unless the column sets another one, so this getter can
                ' return DBNull before any amount is assigned.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If a ColumnChanging handler on the table throws, this assignment fails with that
                ' exception and the cell keeps its previous value.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Worked example: with KarikataHasseiGaku12KessanNashi at 800 and
        ''' KashikataHasseiGaku12KessanNashi at 300, this property still returns whatever was last
        ''' written to its own column, for example 0, and not 500 or any other value built from
        ''' those two.
        ''' </summary>
        Public Property HasseiGaku12KessanNashi As Decimal
            Get
                ' This is the same guard as the other Decimal getters. The exception type is the
                ' only filter, so the column that failed is known only from the property that was
                ' called.
                Try
                    ' Each read does a fresh name lookup and a fresh NDec call. A caller that
                    ' needs the value several times in a loop can keep it in a local variable
                    ' rather than calling this getter again.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A ColumnChanging handler can replace e.ProposedValue, so the amount finally
                ' stored in the cell can differ from the Decimal passed to this setter.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Test the result with Convert.IsDBNull or against DBNull.Value. A check with Is Nothing
        ''' gives False for an empty cell, because the row returns DBNull.Value there, not Nothing.
        ''' </summary>
        Public Property NZandaka12KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning through this setter in the middle of a BeginEdit only changes the
                ' proposed version. CancelEdit throws it away and EndEdit commits it.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Zandaka12KessanNashi is stored, not computed. Changing a month 12 HasseiGaku column
        ''' leaves this value as it was.
        ''' </summary>
        Public Property Zandaka12KessanNashi As Decimal
            Get
                ' This getter follows the same Try shape as the month 12 movement getters, so a
                ' balance that NDec cannot convert surfaces as StrongTypingException, not as a
                ' plain cast error.
                Try
                    ' Reading the balance does not re-check it against any movement amount. The
                    ' Decimal comes back exactly as NDec converts the stored cell.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' On a row that has been deleted, this assignment throws
                ' DeletedRowInaccessibleException, just as the getter does. Any balance update has
                ' to happen before the row is deleted.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' The month 13 properties repeat the month 12 pattern against separate columns. Values
        ''' written for month 12 do not carry into month 13.
        ''' </summary>
        Public Property NKarikataHasseiGaku13KessanNashi As Object
            Get
                ' Month 13 cells are independent of month 12. A row can hold a month 13 amount
                ' while the month 12 cells are still DBNull, because no property here requires one
                ' month to be filled before another.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Worked example: setting KarikataHasseiGaku13KessanNashi to 1200D changes only this
        ''' column. NKarikataHasseiGaku12KessanNashi and the month 13 Zandaka cell return what they
        ''' held before.
        ''' </summary>
        Public Property KarikataHasseiGaku13KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal keeps values such as 0.01D exactly, without the binary rounding of a
                ' Double. That holds in storage only if the column's DataType is Decimal as well,
                ' since the DataRow converts to that type.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku13KessanNashi As Object
            Get
                ' The returned object is the value the row holds. Comparing two such results with
                ' the = operator compares values, but Is compares references and is False for two
                ' separately boxed amounts.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' This property shares its cell with NKashikataHasseiGaku13KessanNashi, so code that mixes
        ''' the two must allow for the N side returning DBNull.Value where this side returns a
        ''' number.
        ''' </summary>
        Public Property KashikataHasseiGaku13KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A negative amount passes through unchanged. Any sign convention for this column
                ' is kept by the callers, not by this setter.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku13KessanNashi As Object
            Get
                ' This is read by column name on every call, like the other N getters. It returns
                ' the cell of the version the row currently exposes, not a value held by this
                ' class.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Nothing ties this value to KarikataHasseiGaku13KessanNashi or
        ''' KashikataHasseiGaku13KessanNashi. Writing either of those leaves HasseiGaku13KessanNashi
        ''' as it was.
        ''' </summary>
        Public Property HasseiGaku13KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the column is marked ReadOnly, this assignment throws ReadOnlyException once
                ' the row belongs to the table, and the stored amount stays unchanged.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka13KessanNashi As Object
            Get
                ' An empty month 13 balance comes back here as DBNull.Value. Zandaka13KessanNashi
                ' cannot show that state, because it always returns a Decimal.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' This is a stored balance, like Zandaka12KessanNashi. Writing any month 13 movement
        ''' column leaves it unchanged until this setter or NZandaka13KessanNashi is assigned.
        ''' </summary>
        Public Property Zandaka13KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Worked example: assigning 0D here replaces a DBNull cell with 0. From then on,
                ' NZandaka13KessanNashi no longer reports the balance as missing.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' From here on the properties drop the KessanNashi suffix and use their own columns.
        ''' KarikataHasseiGaku1 and the month 11 to 13 KessanNashi columns are unrelated cells, so
        ''' writing one never updates another.
        ''' </summary>
        Public Property NKarikataHasseiGaku1 As Object
            Get
                ' Months 1 onward use the same group of four cells as months 11 to 13, Karikata,
                ' Kashikata, Hassei and Zandaka, each with its own N and Decimal pair over its own
                ' column.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' This getter wraps the same NullReplace.NDec call as the month 11 to 13 getters, so month
        ''' 1 amounts are converted and their failures reported in the same way.
        ''' </summary>
        Public Property KarikataHasseiGaku1 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing month 1 does not change month 2 or any later month. Each month's columns
                ' are filled on their own by whoever sets the row.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' This setter accepts DBNull.Value, which is the only way through this row class
                ' to take a month 1 Kashikata amount back to empty.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku1 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Worked example: storing 100 in KarikataHasseiGaku1 and 40 in KashikataHasseiGaku1 does
        ''' not make this return 60. It returns only what was written to HasseiGaku1.
        ''' </summary>
        Public Property HasseiGaku1 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' NZandaka1 returns DBNull.Value for an empty balance. A Decimal cannot hold that state,
        ''' so a caller that must tell a missing balance from a stored one has to read this
        ''' property, not Zandaka1.
        ''' </summary>
        Public Property NZandaka1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' The Decimal counterpart of NZandaka1. It reads the same cell, so the two never disagree
        ''' on a stored number, only on how an empty cell is presented.
        ''' </summary>
        Public Property Zandaka1 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Each call writes a single cell, so setting the month 1 to 5 balances takes five
                ' separate assignments. Each one raises its own column change events.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        Public Property NKarikataHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Month 2 repeats the month 1 layout against its own columns. The only thing that changes
        ''' from month to month is the column object named on the table.
        ''' </summary>
        Public Property KarikataHasseiGaku2 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku2 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Like the other Hassei getters, this returns the stored month 2 value and does not
        ''' combine KarikataHasseiGaku2 and KashikataHasseiGaku2.
        ''' </summary>
        Public Property HasseiGaku2 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' The month 2 balance is not derived from Zandaka1 or from the month 2 movement amounts.
        ''' It holds whatever was last assigned to Zandaka2Column.
        ''' </summary>
        Public Property Zandaka2 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        Public Property NKarikataHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Same conversion path as the other months: the raw cell goes to NullReplace.NDec, and a
        ''' cast failure is rethrown as StrongTypingException.
        ''' </summary>
        Public Property KarikataHasseiGaku3 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku3 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        Public Property HasseiGaku3 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Worked example: writing 3000D to Zandaka3 leaves Zandaka2 and Zandaka4 unchanged.
        ''' Reading NZandaka3 then returns 3000 in the column's type.
        ''' </summary>
        Public Property Zandaka3 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        Public Property NKarikataHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku4 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        Public Property NKashikataHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        Public Property KashikataHasseiGaku4 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        Public Property NHasseiGaku4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' This returns HasseiGaku4Column alone. An empty cell here and zero amounts in the two
        ''' month 4 Karikata and Kashikata columns are separate states that only the N properties
        ''' tell apart.
        ''' </summary>
        Public Property HasseiGaku4 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        Public Property NZandaka4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Month 4 balances follow the same stored-not-computed rule as the other months. Changing
        ''' a month 4 movement column leaves this value where it was.
        ''' </summary>
        Public Property Zandaka4 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        Public Property NKarikataHasseiGaku5 As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        Public Property KarikataHasseiGaku5 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' This is the untyped view of the month 5 Kashikata cell. It passes DBNull.Value through
        ''' in both directions, like the other N-prefixed properties.
        ''' </summary>
        Public Property NKashikataHasseiGaku5 As Object
            Get
                ' It returns the default version of the cell, so inside a BeginEdit a value
                ' assigned earlier in the same edit is what comes back.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The DataRow converts the assigned Object to the column's DataType, and assigning
                ' DBNull.Value empties the cell.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
