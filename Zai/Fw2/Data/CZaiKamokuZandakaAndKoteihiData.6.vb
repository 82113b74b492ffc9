' Adds typed accessors for the period 4 to 7 columns (the 期4 to 期7 groups) to a row of the
' C_ZaiKamokuZandakaAndKoteihi table. Each accessor reads and writes through the row's default
' indexer, using the column name held by a column object on the row's
' tableC_ZaiKamokuZandakaAndKoteihi field. Most columns get two properties. The one with an N
' prefix passes the stored Object through untouched both ways, and the Decimal one sends the
' stored value through NullReplace.NDec. Both properties of a pair share one column, so whatever
' is written through either one is what the other reads next.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits DataSet

    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits DataRow

        '期4
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try
                    ' The column is looked up by name on every call, through ColumnName on the
                    ' column object, so the lookup follows the column's current name. If the table
                    ' has no column of that name, the DataRow indexer throws ArgumentException
                    ' before NDec is reached.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is rewrapped, and the original is kept as the
                    ' InnerException. The message says the value is DBNull and cannot be obtained,
                    ' whatever actually failed to cast. Any other exception from the indexer or
                    ' from NDec propagates unchanged.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is boxed and stored through the indexer, which checks it against the
                ' column's DataType and raises the row's column-change events. For example,
                ' KarikataHasseiGaku4 = 1200.5D leaves a boxed 1200.5D in the column.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the KashikataHasseiGaku4 column. The getter hands back whatever the row
        ''' holds, DBNull.Value included, without calling NDec. The result can therefore be compared
        ''' with DBNull.Value before the Decimal property is used.
        ''' </summary>
        Public Property NKashikataHasseiGaku4() As Object
            Get
                ' There is no conversion and no Try block here, so an empty cell comes back as
                ' DBNull.Value instead of ending in a StrongTypingException.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object is accepted, including DBNull.Value to empty the cell. The DataRow
                ' indexer, not this property, decides whether the value fits the column's DataType
                ' and throws ArgumentException when it does not.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads the same column as NKashikataHasseiGaku4, but through NDec. If DBNull.Value was
        ''' written through the N property, the DBNull reaches NDec here. Only an
        ''' InvalidCastException raised while doing so becomes a StrongTypingException.
        ''' </summary>
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This setter always stores a boxed Decimal, never DBNull. After
                ' KashikataHasseiGaku4 = 0D, for instance, NKashikataHasseiGaku4 returns a boxed
                ' 0D rather than DBNull.Value.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of the HasseiGaku4 column. The getter and setter below touch the same
        ''' HasseiGaku4Column, so a value stored through either property is the one the other
        ''' property sees next.
        ''' </summary>
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku4. Its getter repeats the same Try and catch pattern as every
        ''' Decimal getter in this file, so a change to the error handling has to be made in each
        ''' getter separately.
        ''' </summary>
        Public Property HasseiGaku4() As Decimal
            Get
                Try
                    ' The cell value goes to NDec as an Object. Whatever NDec returns for a boxed
                    ' Decimal, a DBNull or another type decides what callers of HasseiGaku4
                    ' receive.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Zandaka4. Writing NZandaka4 = 350D and then reading Zandaka4 sends
        ''' the boxed 350D through NDec. Writing DBNull.Value instead sends DBNull through NDec.
        ''' </summary>
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka4. Because the setter boxes the value as a Decimal, a column
        ''' whose DataType is not compatible with Decimal makes the indexer throw ArgumentException
        ''' on write.
        ''' </summary>
        Public Property Zandaka4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the Koteihi4 column. It is the only path among this pair that can
        ''' put DBNull.Value back into the cell once a Decimal has been stored.
        ''' </summary>
        Public Property NKoteihi4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Koteihi4, tied to Koteihi4Column. Pointing it at another period's column
        ''' object would make two properties share one cell.
        ''' </summary>
        Public Property Koteihi4() As Decimal
            Get
                Try
                    ' A read and conversion happen on every access, and nothing is cached on the
                    ' row. Repeated reads always reflect the latest write through either Koteihi4
                    ' property.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Hendohi4. The getter and setter are plain pass-throughs to the
        ''' indexer, with no validation of their own.
        ''' </summary>
        Public Property NHendohi4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Hendohi4, following the same read-through-NDec and
        ''' wrap-InvalidCastException pattern as the Koteihi4 pair above it.
        ''' </summary>
        Public Property Hendohi4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the KoteihiRuikei4 column. Nothing in this file computes this value
        ''' from the other period-4 columns; the value is only stored and read back.
        ''' </summary>
        Public Property NKoteihiRuikei4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KoteihiRuikei4. No check here relates its value to Koteihi4 or to any
        ''' other period.
        ''' </summary>
        Public Property KoteihiRuikei4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for HendohiRuikei4, the last column of the period-4 group.
        ''' </summary>
        Public Property NHendohiRuikei4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HendohiRuikei4. Like the other Decimal setters, its setter cannot store
        ''' DBNull.
        ''' </summary>
        Public Property HendohiRuikei4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4Column.ColumnName) = value
            End Set
        End Property


        '期5
        Public Property NKarikataHasseiGaku5() As Object
            Get
                ' The period-5 group starts here. It covers the same eight column kinds as period
                ' 4, each bound to its own column object whose name ends in 5.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku5, which pairs with the NKarikataHasseiGaku5 Object
        ''' accessor just above.
        ''' </summary>
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    ' The same DBNull message is used for every column, so the column name does
                    ' not appear in the message. The stack trace or the InnerException is the only
                    ' way to tell which getter failed.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KashikataHasseiGaku5. It returns the stored Object as is, so callers
        ''' must cast or test the value themselves.
        ''' </summary>
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku5. For example, KashikataHasseiGaku5 = 80D stores a
        ''' boxed 80D, and NKashikataHasseiGaku5 then returns that boxed 80D.
        ''' </summary>
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for HasseiGaku5. It is independent of HasseiGaku4: each period's column
        ''' is reached through its own column object.
        ''' </summary>
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku5. It uses the same getter pattern, with the only differences
        ''' being the column object and the name.
        ''' </summary>
        Public Property HasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Zandaka5, in the same position within the group as Zandaka4.
        ''' </summary>
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka5. A failed cast surfaces as StrongTypingException, not as
        ''' InvalidCastException.
        ''' </summary>
        Public Property Zandaka5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Koteihi5. Its setter does no conversion and leaves type checks to
        ''' the DataRow indexer.
        ''' </summary>
        Public Property NKoteihi5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Koteihi5. The getter relies entirely on NDec for the DBNull case.
        ''' </summary>
        Public Property Koteihi5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Hendohi5.
        ''' </summary>
        Public Property NHendohi5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Hendohi5. Its setter boxes the value into Hendohi5Column.
        ''' </summary>
        Public Property Hendohi5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KoteihiRuikei5. It passes the value straight to the indexer.
        ''' </summary>
        Public Property NKoteihiRuikei5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KoteihiRuikei5. It holds the stored value only; nothing here sums it
        ''' from Koteihi5 or from earlier periods.
        ''' </summary>
        Public Property KoteihiRuikei5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for HendohiRuikei5, the last column of the period-5 group.
        ''' </summary>
        Public Property NHendohiRuikei5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HendohiRuikei5, using the same wrap of InvalidCastException as the other
        ''' getters.
        ''' </summary>
        Public Property HendohiRuikei5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5Column.ColumnName) = value
            End Set
        End Property

        '期6
        Public Property NKarikataHasseiGaku6() As Object
            Get
                ' The period-6 group starts here, with the same layout as period 5 and every
                ' column object ending in 6.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku6. Writes go through the indexer, so they follow the
        ''' row's usual change tracking.
        ''' </summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KashikataHasseiGaku6.
        ''' </summary>
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku6.
        ''' </summary>
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for HasseiGaku6.
        ''' </summary>
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of HasseiGaku6. Its getter sends the cell through NDec.
        ''' </summary>
        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Zandaka6.
        ''' </summary>
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Zandaka6. Writing Zandaka6 = -25D stores a boxed -25D, since nothing
        ''' here limits the sign or the range.
        ''' </summary>
        Public Property Zandaka6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Koteihi6.
        ''' </summary>
        Public Property NKoteihi6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Koteihi6.
        ''' </summary>
        Public Property Koteihi6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Hendohi6.
        ''' </summary>
        Public Property NHendohi6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of Hendohi6.
        ''' </summary>
        Public Property Hendohi6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KoteihiRuikei6.
        ''' </summary>
        Public Property NKoteihiRuikei6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KoteihiRuikei6.
        ''' </summary>
        Public Property KoteihiRuikei6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for HendohiRuikei6.
        ''' </summary>
        Public Property NHendohiRuikei6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HendohiRuikei6, the last Decimal property of the period-6 group.
        ''' </summary>
        Public Property HendohiRuikei6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6Column.ColumnName) = value
            End Set
        End Property

        '期7

        Public Property NKarikataHasseiGaku7() As Object
            Get
                ' The period-7 group starts here, with column objects ending in 7 and the same get
                ' and set pattern.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku7, paired with NKarikataHasseiGaku7 above.
        ''' </summary>
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for KashikataHasseiGaku7.
        ''' </summary>
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku7. It behaves like the matching period-4, period-5
        ''' and period-6 properties, but on its own column.
        ''' </summary>
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for HasseiGaku7. It reads and writes HasseiGaku7Column with no
        ''' conversion.
        ''' </summary>
        Public Property NHasseiGaku7() As Object
            Get
                ' Returns the raw cell, so DBNull.Value is a possible result.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Stores the given Object unchanged, and the indexer decides whether it fits the
                ' column.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property


    End Class

End Class
