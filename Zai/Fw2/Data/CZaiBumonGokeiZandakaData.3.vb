' Typed row and table members for a dataset with one table, C_ZaiBumonGokeiZandaka, whose rows
' hold ID and code columns, several classification strings and integers, and two parallel groups
' of seven Decimal amounts suffixed 1KessanNashi and 2KessanNashi. The table overrides the
' DataTable row factory so that the rows it creates are C_ZaiBumonGokeiZandakaRow instances, and
' it forwards each base row event to a matching typed event that carries that row. Each row caches
' its owning typed table in its constructor, and every property uses that reference's column
' objects to find its column name. Each column is exposed twice: an N-prefixed Object property
' that reads and writes the raw stored value, and a typed property whose getter passes the stored
' value through NullReplace before converting it. The casts in the typed events and in
' NewC_ZaiBumonGokeiZandakaRow hold only because the factory override yields the typed row class.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits DataSet
    Partial Public Class C_ZaiBumonGokeiZandakaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Relies on NewRowFromBuilder below, because the base NewRow builds its row through that
        ''' override and so the cast to the typed row succeeds. The returned row is detached until
        ''' the caller adds it to Rows.
        ''' </summary>
        Public Overloads Function NewC_ZaiBumonGokeiZandakaRow() As C_ZaiBumonGokeiZandakaRow
            Return CType(Me.NewRow, C_ZaiBumonGokeiZandakaRow)
        End Function

        ''' <summary>
        ''' DataTable calls this factory when it creates a row, so the rows of this table are the
        ''' typed class. The event overrides, NewC_ZaiBumonGokeiZandakaRow and the row constructor
        ''' all depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiBumonGokeiZandakaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which class its row arrays should use, for example the arrays
        ''' returned by Select. It must name the same class that NewRowFromBuilder constructs.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiBumonGokeiZandakaRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers on the DataTable are
        ''' notified before subscribers of the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' C_ZaiBumonGokeiZandakaRowChangedEvent is the backing delegate that Visual Basic
            ' generates for the event of that name. Nothing means no handler is attached, and in
            ' that case no wrapper argument is allocated.
            If (Not (Me.C_ZaiBumonGokeiZandakaRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row, which holds for rows built by NewRowFromBuilder.
                ' e.Action is passed through unchanged, so typed handlers can tell an add from a
                ' change, commit or rollback.
                RaiseEvent C_ZaiBumonGokeiZandakaRowChanged(Me, New C_ZaiBumonGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged, but this runs before the change is applied. An exception
        ''' thrown by a typed handler propagates to the code that made the change, just as it would
        ''' from the base RowChanging event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonGokeiZandakaRowChangingEvent) Is Nothing) Then
                ' Raised only when a handler is attached, with the same row cast and action as the
                ' base event.
                RaiseEvent C_ZaiBumonGokeiZandakaRowChanging(Me, New C_ZaiBumonGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after the row has been marked deleted. By then the current version of its values
        ''' can no longer be read, so the typed properties of e.Row throw in handlers of this event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonGokeiZandakaRowDeletedEvent) Is Nothing) Then
                ' The wrapper carries the deleted row itself, so handlers can still compare it by
                ' reference or read its original version through the base indexer.
                RaiseEvent C_ZaiBumonGokeiZandakaRowDeleted(Me, New C_ZaiBumonGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised while the row's values are still readable, so typed handlers that need the row's
        ''' data must read it here rather than in the deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonGokeiZandakaRowDeletingEvent) Is Nothing) Then
                ' Same guard and wrapping as the other three event overrides.
                RaiseEvent C_ZaiBumonGokeiZandakaRowDeleting(Me, New C_ZaiBumonGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the Rows collection outright rather than marking it with Delete.
        ''' The row is therefore gone without a pending deletion, and a later adapter update will
        ''' not send a delete for it.
        ''' </summary>
        Public Sub RemoveC_ZaiBumonGokeiZandakaRow(ByVal row As C_ZaiBumonGokeiZandakaRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Raw accessor that returns and accepts the stored Object unchanged. It is the only way in
        ''' this class to read or write DBNull.Value for this column, which the Integer-typed
        ''' BumonNaibuID setter cannot store. Writing a boxed Integer here stores the same value the
        ''' typed setter would.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                ' Each access looks up the column name through the cached typed table and then
                ' uses the DataRow string indexer, which resolves that name back to the column.
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same column as NBumonNaibuID. The getter passes the raw value through
        ''' NullReplace.NInt and then converts the result to Integer.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                ' Unlike BumonCode and most later getters, this one has no Try/Catch. An
                ' InvalidCastException from NullReplace.NInt or the conversion therefore reaches
                ' the caller as is, not wrapped in StrongTypingException.
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandaka.BumonNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed into the column. Clearing the column back to DBNull
                ' requires NBumonNaibuID.
                Me(Me.tableC_ZaiBumonGokeiZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of BumonCode. Its getter goes through NullReplace.NStr, and the column can
        ''' be set to DBNull only through NBumonCode.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandaka.BumonCodeColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    ' An InvalidCastException raised during the read is rethrown as
                    ' StrongTypingException, with the original kept as the inner exception. The
                    ' message text refers to DBNull, but the catch is selected by exception type
                    ' alone.
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandaka.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KamokuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like BumonNaibuID, this getter has no Try/Catch, so a failed conversion surfaces as a
        ''' plain InvalidCastException rather than StrongTypingException.
        ''' </summary>
        Public Property KamokuKbn() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandaka.KamokuKbnColumn.ColumnName)), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property GokeiNaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' GokeiCode holds an Integer and GokeiCodeChar below holds a String. They are separate
        ''' columns with separate raw accessors, and nothing in this class keeps the two in step.
        ''' </summary>
        Public Property GokeiCode() As Integer
            Get
                Try
                    ' NullReplace.NInt handles the raw value before the Integer conversion, and
                    ' any cast failure is rewrapped below.
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Read through NullReplace.NStr. A cast failure becomes StrongTypingException, and the
        ''' setter stores the String as given.
        ''' </summary>
        Public Property GokeiCodeChar() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeCharColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same wrapped-getter pattern as GokeiCodeChar, applied to GokeiHyojiName.
        ''' </summary>
        Public Property GokeiHyojiName() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiHyojiNameColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandaka.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HyoKbn and SeifuKbn are String columns, while LevelKbn between them is an Integer.
        ''' Callers must use the matching typed property or pass the matching boxed type to the raw
        ''' accessor.
        ''' </summary>
        Public Property HyoKbn() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandaka.HyoKbnColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.LevelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.LevelKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column read through NullReplace.NInt. It is wrapped in Try/Catch like GokeiCode,
        ''' unlike BumonNaibuID.
        ''' </summary>
        Public Property LevelKbn() As Integer
            Get
                Try
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandaka.LevelKbnColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonGokeiZandaka.LevelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.SeifuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String column with the same wrapped getter as HyoKbn.
        ''' </summary>
        Public Property SeifuKbn() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandaka.SeifuKbnColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column. Its getter wraps a cast failure in StrongTypingException, and its setter
        ''' cannot store DBNull, so use NShukeisakiNaibuID for that.
        ''' </summary>
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' First of seven Decimal columns suffixed 1KessanNashi. The same seven stems recur with
        ''' the suffix 2KessanNashi from NKarikataHasseiGaku2KessanNashi on, and each column follows
        ''' the same raw-plus-typed pattern.
        ''' </summary>
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getters use NullReplace.NDec in place of NInt or NStr, then convert the result
        ''' to Decimal. A cast failure becomes StrongTypingException.
        ''' </summary>
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is boxed into the column unchanged, so its scale is preserved:
                ' setting 1.50 stores 1.50, not 1.5.
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The row does not derive HasseiGaku1KessanNashi from the two amounts above, because each
        ''' amount column is stored and read on its own. Callers that need the columns to agree must
        ''' set every one of them.
        ''' </summary>
        Public Property HasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent stored Decimal, read and written like the other amount columns.
        ''' </summary>
        Public Property Zandaka1KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuHasseiGaku1KessanNashi and HaifuRuikeiGaku1KessanNashi below are likewise plain
        ''' stored values, with no accumulation performed in the row.
        ''' </summary>
        Public Property HaifuHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the second group of seven Decimal columns. It mirrors the 1KessanNashi group
        ''' name for name, and each column is backed by its own Column member on the table.
        ''' </summary>
        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped Decimal getter, identical in shape to KarikataHasseiGaku1KessanNashi but bound
        ''' to the 2KessanNashi column.
        ''' </summary>
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' As with group 1, nothing here computes this amount from the debit and credit columns of
        ''' group 2.
        ''' </summary>
        Public Property HasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of Zandaka1KessanNashi. Changing one group never touches the other.
        ''' </summary>
        Public Property Zandaka2KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Last typed amount accessor. Like the others, it raises StrongTypingException only on
        ''' InvalidCastException, so any other exception from NullReplace.NDec passes through
        ''' unchanged.
        ''' </summary>
        Public Property HaifuRuikeiGaku2KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Called by the table's NewRowFromBuilder, not by user code, because rows must be created
        ''' through the table so that the builder links them to it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to the builder's table, so Me.Table is already
            ' set when the next line reads it.
            MyBase.New(rb)
            ' Caches the owning table so that every property can reach its column objects. The
            ' CType throws InvalidCastException if the builder belongs to a table that is not a
            ' C_ZaiBumonGokeiZandakaDataTable.
            Me.tableC_ZaiBumonGokeiZandaka = CType(Me.Table, C_ZaiBumonGokeiZandakaDataTable)
        End Sub

    End Class

End Class
