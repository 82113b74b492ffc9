' Exposes typed accessors on one row of the C_ZaiBumonZandaka table, each reading or writing a
' single cell looked up by column name through the row's table reference. The columns come in
' numbered groups (here 2 to 7). Within a group, most columns are reachable through two properties
' over the same cell: an N-prefixed one that passes the raw Object through, DBNull.Value included,
' and a Decimal one that routes the stored value through NullReplace.NDec. The Decimal getters
' rethrow an InvalidCastException as a StrongTypingException. Both kinds of setter write straight
' into the row, so a value set through one property is seen by its twin at once. The row keeps no
' state of its own beyond its cells.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonZandakaRow
        Inherits DataRow
        ''' <summary>
        ''' Decimal view of the HaifuHasseiGaku2 cell. Every write through any accessor on this
        ''' column lands in the same cell, so the last writer wins.
        ''' </summary>
        Public Property HaifuHasseiGaku2() As Decimal
            Get
                ' The Try covers the indexer read and the NullReplace.NDec call. Only
                ' InvalidCastException is caught; any other exception from either passes to the
                ' caller unchanged.
                Try
                    ' The raw cell value goes to NullReplace.NDec, and its result is returned as
                    ' Decimal. The column is found by the name its DataColumn carries at the
                    ' moment of the call, so the lookup follows that column's current name.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    ' The cast failure is rethrown as StrongTypingException with a fixed message
                    ' saying the value is DBNull and cannot be obtained. The original exception is
                    ' kept as InnerException. The message is the same whatever value actually
                    ' failed to convert.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Assigning through the DataRow indexer boxes the Decimal into the cell. Like any
                ' DataRow edit, this raises the table's column-change events and moves an
                ' unchanged row's RowState to Modified.
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped twin of HaifuRuikeiGaku2 over the same column. It returns exactly what the cell
        ''' holds, so callers can tell DBNull.Value apart from a real amount without any conversion.
        ''' </summary>
        Public Property NHaifuRuikeiGaku2() As Object
            Get
                ' There is no conversion and no catch here, so this getter does not throw on
                ' DBNull. For example, a cell holding DBNull.Value yields DBNull.Value itself
                ' rather than a Decimal.
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any Object, so DBNull.Value can be written to clear the cell. A value
                ' the column's DataType cannot take makes the DataRow indexer throw, and the cell
                ' keeps its previous content.
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal reading of HaifuRuikeiGaku2. It pairs with NHaifuRuikeiGaku2 above, which reads
        ''' and writes the same cell.
        ''' </summary>
        Public Property HaifuRuikeiGaku2() As Decimal
            Get
                Try
                    ' Worked case: after HaifuRuikeiGaku2 = 1200.50D, this line reads back the
                    ' boxed 1200.50, and that boxed value is what NullReplace.NDec receives before
                    ' the result is returned.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal can never be Nothing, so this setter never stores DBNull. Clearing the
                ' cell has to go through NHaifuRuikeiGaku2 instead.
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 3 starts here. It has a raw accessor followed by a Decimal accessor for each of
        ''' KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, HaifuHasseiGaku3 and
        ''' HaifuRuikeiGaku3, in that order.
        ''' </summary>
        Public Property NKarikataHasseiGaku3() As Object
            Get
                ' Returns the stored Object as is. A caller that wants a number must handle
                ' DBNull.Value itself or use KarikataHasseiGaku3.
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writes the same cell that the KarikataHasseiGaku3 setter writes, so either route
                ' changes what both getters report.
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for KarikataHasseiGaku3. Its getter yields either a Decimal or an
        ''' exception, so a check for DBNull.Value belongs with NKarikataHasseiGaku3.
        ''' </summary>
        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    ' Because the cast failure travels as InnerException, the original
                    ' InvalidCastException is still available when diagnosing a bad cell.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The stored Decimal stays in the cell until the next write or until the row's
                ' changes are rejected.
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku3. It reads and writes the cell without calling
        ''' NullReplace.NDec.
        ''' </summary>
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Passing DBNull.Value here is the way to empty this cell; the Decimal setter
                ' below cannot do that.
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KashikataHasseiGaku3. Its getter and the NKashikataHasseiGaku3 getter read the
        ''' same cell, so they differ only in the conversion and in whether they can throw.
        ''' </summary>
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try
                    ' Each read repeats the name lookup and the conversion. Nothing is cached, so
                    ' a fresh write is seen by the very next read.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HasseiGaku3 accessor. No accessor here computes HasseiGaku3 from the
        ''' KarikataHasseiGaku3 or KashikataHasseiGaku3 cells; it holds whatever was last written to
        ''' it.
        ''' </summary>
        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object the column accepts is stored unchanged, including DBNull.Value.
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HasseiGaku3. The setter below and the NHasseiGaku3 setter are two writers of the
        ''' same cell.
        ''' </summary>
        Public Property HasseiGaku3() As Decimal
            Get
                Try
                    ' Example: a cell set to DBNull.Value through NHasseiGaku3 reaches
                    ' NullReplace.NDec as DBNull.Value. What that call does with it decides
                    ' whether a Decimal comes back or the catch below runs.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes only HasseiGaku3. Zandaka3 and the other group-3 cells stay as they were,
                ' so keeping them consistent is up to the caller.
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka3 accessor. A cell holding DBNull.Value yields DBNull.Value here, with no
        ''' exception.
        ''' </summary>
        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A write here is seen at once by the Zandaka3 getter, since both name the same
                ' column.
                Me(Me.tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka3. Every read converts through NullReplace.NDec again.
        ''' </summary>
        Public Property Zandaka3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName))
                Catch e As InvalidCastException
                    ' The message text does not name the column, so only the stack trace shows
                    ' which property failed.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The boxed Decimal replaces whatever the cell held, DBNull.Value included.
                Me(Me.tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuHasseiGaku3 accessor. DBNull.Value is returned untouched.
        ''' </summary>
        Public Property NHaifuHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HaifuHasseiGaku3. Both its getter and its setter resolve the column through the
        ''' row's table reference on each access.
        ''' </summary>
        Public Property HaifuHasseiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuRuikeiGaku3 accessor, the last column of group 3.
        ''' </summary>
        Public Property NHaifuRuikeiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HaifuRuikeiGaku3. Like the other typed getters, it rewraps only an
        ''' InvalidCastException.
        ''' </summary>
        Public Property HaifuRuikeiGaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes HaifuRuikeiGaku3 only. Nothing here derives it from HaifuHasseiGaku3, so
                ' each of the two cells changes only when it is written itself.
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 4 opens with the same six-column sequence as group 3, each column reachable
        ''' through a raw Object property and a Decimal one.
        ''' </summary>
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KarikataHasseiGaku4. Reads go through NullReplace.NDec, and cast failures are
        ''' rethrown as StrongTypingException, as in group 3.
        ''' </summary>
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KashikataHasseiGaku4. DBNull.Value passes unchanged in both directions.
        ''' </summary>
        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Storing a Decimal here also makes NKashikataHasseiGaku4 return that boxed value.
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HasseiGaku4. Use it where a missing amount must stay distinguishable from a Decimal.
        ''' </summary>
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka4. Its getter never converts, so it never raises StrongTypingException.
        ''' </summary>
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka4. It shares its cell with NZandaka4 above.
        ''' </summary>
        Public Property Zandaka4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Overwrites Zandaka4 without touching the group's other cells.
                Me(Me.tableC_ZaiBumonZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuRuikeiGaku4, the last column of group 4.
        ''' </summary>
        Public Property NHaifuRuikeiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 5 repeats the sequence. Only the column objects named on the table change; the
        ''' access and conversion logic is identical.
        ''' </summary>
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KarikataHasseiGaku5. Example: after NKarikataHasseiGaku5 = 300D, this getter hands
        ''' the boxed 300 to NullReplace.NDec.
        ''' </summary>
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal KashikataHasseiGaku5. Reads and writes the cell that NKashikataHasseiGaku5
        ''' exposes raw.
        ''' </summary>
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal HasseiGaku5. No value is derived here from the KarikataHasseiGaku5 or
        ''' KashikataHasseiGaku5 cells.
        ''' </summary>
        Public Property HasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka5. Returns DBNull.Value as is when the cell holds it.
        ''' </summary>
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka5. The same InvalidCastException-to-StrongTypingException rule applies.
        ''' </summary>
        Public Property Zandaka5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuRuikeiGaku5, the last column of group 5.
        ''' </summary>
        Public Property NHaifuRuikeiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 6 follows the same pattern, with one raw and one Decimal property per column.
        ''' </summary>
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KarikataHasseiGaku6, sharing its cell with NKarikataHasseiGaku6.
        ''' </summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HasseiGaku6. Writing DBNull.Value here makes later HasseiGaku6 reads depend on how
        ''' NullReplace.NDec treats DBNull.Value.
        ''' </summary>
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka6. It never converts and never throws on DBNull.
        ''' </summary>
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal Zandaka6. Each call repeats the column lookup and the conversion.
        ''' </summary>
        Public Property Zandaka6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HaifuRuikeiGaku6, the last column of group 6.
        ''' </summary>
        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 7 begins with the same pair of accessors for KarikataHasseiGaku7.
        ''' </summary>
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal KarikataHasseiGaku7. Its getter converts through NullReplace.NDec and rewraps
        ''' cast failures.
        ''' </summary>
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KashikataHasseiGaku7. It returns and stores the cell's Object as is, DBNull.Value
        ''' included.
        ''' </summary>
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value the column rejects makes the DataRow indexer throw, and the cell keeps
                ' its previous content.
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
