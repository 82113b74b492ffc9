' Gives typed access to one table of the dataset and to its rows. The table class makes DataTable
' build every row as the typed row class. It then raises each row event twice: first the untyped
' one, then a typed one whose handlers get the row already cast. Each row keeps a reference to its
' owning table from construction and finds every column through that table's column objects. Every
' column appears as a pair of properties: an Object one that reads and writes the raw cell, and a
' typed one that converts through NullReplace. All setters write through the DataRow indexer, so
' each change passes through the table's change events and, through them, the typed events.
Imports System
Imports System.Data
Imports System.Collections.Generic

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class CZaiBumonZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonZandakaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Returns a detached row. It joins the table, and starts raising the events above, only
        ''' after it is added to Rows.
        ''' </summary>
        Public Overloads Function NewC_ZaiBumonZandakaRow() As C_ZaiBumonZandakaRow
            ' NewRow calls NewRowFromBuilder, so this CType cannot fail. The new row starts with
            ' each column's DefaultValue. Calling Rows.Add a second time with the same row throws,
            ' because the row already belongs to this table.
            Return CType(Me.NewRow, C_ZaiBumonZandakaRow)
        End Function

        ''' <summary>
        ''' DataTable builds every row of this table through this override. That is why the casts in
        ''' the event overrides and in NewC_ZaiBumonZandakaRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder is supplied by DataTable for this one call and goes straight to the row
            ' constructor. That constructor is Friend, so code outside this assembly cannot build
            ' rows that skip this path.
            Return New C_ZaiBumonZandakaRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder builds, so the base table's row type
        ''' matches the rows it actually holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiBumonZandakaRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before the
        ''' typed one. Swapping the order changes which subscribers see the row first.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Action says why the event fired. AcceptChanges and RejectChanges also raise
            ' RowChanged for each row they touch, with DataRowAction.Commit or Rollback. A typed
            ' handler that means to react only to edits must therefore test e.Action, or it will
            ' also run on every commit.
            RaiseEvent C_ZaiBumonZandakaRowChanged(Me, New C_ZaiBumonZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonZandakaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed, while the row still carries its proposed values.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' An exception thrown by a handler here propagates out of whichever call made the
            ' change, such as Rows.Add or a property setter. By that point the untyped RowChanging
            ' handlers have already run.
            RaiseEvent C_ZaiBumonZandakaRowChanging(Me, New C_ZaiBumonZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonZandakaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting an Added row that was never accepted detaches it, so by this event it may no
        ''' longer be in Rows. For an accepted row the state is Deleted, and only the
        ''' DataRowVersion.Original values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The cast still succeeds after deletion because e.Row is the same typed row object.
            ' Only reading its current values fails, so typed handlers here must not call the
            ' plain getters.
            RaiseEvent C_ZaiBumonZandakaRowDeleted(Me, New C_ZaiBumonZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonZandakaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires while the row's current values can still be read. By the time Deleted
        ''' fires, the current version is gone, so handlers that need the values must read them
        ''' here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiBumonZandakaRowDeleting(Me, New C_ZaiBumonZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonZandakaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step. The row leaves the table with no Deleted
        ''' state left for an adapter to send to the database. It still raises RowDeleting and
        ''' RowDeleted, and it fails if the row is not in this table.
        ''' </summary>
        Public Sub RemoveC_ZaiBumonZandakaRow(ByVal row As C_ZaiBumonZandakaRow)
            ' Callers that need the delete written to the database call Delete on the row instead.
            ' They then leave AcceptChanges to whatever sends the changes, so the Deleted state
            ' survives until then.
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Row class for C_ZaiBumonZandakaTable.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class C_ZaiBumonZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Only the owning table creates rows, through NewRowFromBuilder, which keeps the cast
        ''' below valid.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The builder ties this row to its owning table. DataRow.Table keeps pointing at that
            ' table even after the row is removed from Rows, so the cached field set below never
            ' needs refreshing.
            MyBase.New(rb)

            ' Me.Table is set only once the base constructor has run, so this line must stay after
            ' MyBase.New.
            Me.tableC_ZaiBumonZandaka = CType(Me.Table, C_ZaiBumonZandakaDataTable)

        End Sub

        ''' <summary>
        ''' N-prefixed properties read and write the raw column value, and DBNull comes back
        ''' unchanged. Assigning DBNull.Value here is how a column is cleared; the Integer and
        ''' Decimal setters cannot carry it.
        ''' </summary>
        Public Property NBumonNaibuID As Object
            Get
                ' The column name is read from the column object on each access rather than
                ' written out, so a renamed column is still found.
                Return Me(Me.tableC_ZaiBumonZandaka.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' DataColumn converts the assigned object to the column's DataType. A value it
                ' cannot convert throws ArgumentException, and the cell keeps its previous value.
                Me(Me.tableC_ZaiBumonZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most typed getters here, the two internal-ID getters have no Try/Catch. An
        ''' InvalidCastException from NullReplace.NInt reaches the caller unwrapped.
        ''' </summary>
        Public Property BumonNaibuID As Integer
            Get
                ' On a row in Deleted state the indexer throws DeletedRowInaccessibleException
                ' before NullReplace is reached. Every catch in this class handles only
                ' InvalidCastException, so that exception is never rewrapped by any getter.
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonZandaka.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' Writing through the DataRow indexer on a row in the table raises ColumnChanging
                ' and the RowChanging/RowChanged pair, and so the typed events above. This happens
                ' once per assignment unless the caller has called BeginEdit.
                Me(Me.tableC_ZaiBumonZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Read this raw property, not KamokuNaibuID, when the question is whether the cell is
        ''' empty. The typed getter hands the cell to NullReplace, and what comes back for DBNull is
        ''' decided there.
        ''' </summary>
        Public Property NKamokuNaibuID As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuNaibuID As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonZandaka.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonZandaka.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty cell reads back as DBNull.Value, which never equals a String code. Code that
        ''' compares this value against a code must check for DBNull first.
        ''' </summary>
        Public Property NBumonCode As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From here on, typed getters pass the raw value to NullReplace and rewrap an
        ''' InvalidCastException as StrongTypingException, keeping the original as the inner
        ''' exception. Other exception types pass through unchanged.
        ''' </summary>
        Public Property BumonCode As String
            Get
                Try
                    ' The cell reaches NStr unchanged, DBNull included. Whatever an empty cell
                    ' turns into is chosen by NullReplace, not here. Callers that must tell an
                    ' empty cell from a stored value read NBumonCode instead.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonZandaka.BumonCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' The message text is the same in every getter and names no column. The
                    ' property in the stack trace and the inner exception are what identify the
                    ' failing cell.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' A String assigned here goes into the cell as is. The column's MaxLength and
                ' AllowDBNull settings are enforced by DataColumn at this point, not by this
                ' class.
                Me(Me.tableC_ZaiBumonZandaka.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuCode As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KamokuCode is an Integer column kept beside the String KamokuCodeChar. They are separate
        ''' columns, and nothing here keeps them in step.
        ''' </summary>
        Public Property KamokuCode As Integer
            Get
                Try
                    ' The result is an Integer, so it carries no leading zeros. For example, a
                    ' cell holding 12 reads back as 12 whatever text KamokuCodeChar holds for the
                    ' same row.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonZandaka.KamokuCodeColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonZandaka.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Clearing this cell with DBNull.Value leaves KamokuCode as it was. The two columns must
        ''' be cleared one by one.
        ''' </summary>
        Public Property NKamokuCodeChar As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuCodeChar As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonZandaka.KamokuCodeCharColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonZandaka.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuHyojiName As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuHyojiName As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonZandaka.KamokuHyojiNameColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonZandaka.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The typed KariKashiKbn below is a String. Comparisons against it must use strings,
        ''' unlike those against LevelKbn.
        ''' </summary>
        Public Property NKariKashiKbn As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KariKashiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariKashiKbn As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonZandaka.KariKashiKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHyoKbn As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property HyoKbn As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonZandaka.HyoKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonZandaka.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLevelKbn As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.LevelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Storing DBNull.Value here is the only way to clear this column, since the
                ' Integer setter always writes a number.
                Me(Me.tableC_ZaiBumonZandaka.LevelKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' LevelKbn is read as Integer while the other Kbn flags are read as String, so comparisons
        ''' against it must use numbers.
        ''' </summary>
        Public Property LevelKbn As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonZandaka.LevelKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonZandaka.LevelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSeifuKbn As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.SeifuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SeifuKbn As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonZandaka.SeifuKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShukeisakiNaibuID As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Raw access to the ID kept in ShukeisakiNaibuIDColumn. Test it for DBNull before
                ' relying on the typed getter, whose empty-cell result comes from NullReplace.
                Me(Me.tableC_ZaiBumonZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike BumonNaibuID and KamokuNaibuID, this ID getter wraps cast failures in
        ''' StrongTypingException.
        ''' </summary>
        Public Property ShukeisakiNaibuID As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonZandaka.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The amount columns repeat per numbered period (1, 2, 3). Each column is exposed twice:
        ''' an N-prefixed raw property and a Decimal one.
        ''' </summary>
        Public Property NKarikataHasseiGaku1KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the amounts exact. Reading them as Double would bring binary rounding into
        ''' any sums built from these columns.
        ''' </summary>
        Public Property KarikataHasseiGaku1KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Each assignment is a separate change. For example, setting the Karikata,
                ' Kashikata and Zandaka columns one by one raises three RowChanging/RowChanged
                ' pairs, and handlers see the row half updated in between. Wrapping the group in
                ' BeginEdit and EndEdit gives one pair at EndEdit, though ColumnChanging still
                ' fires per column.
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the period-1 Kashikata amount. Writing DBNull.Value here does not touch
        ''' the matching Karikata cell of the same period.
        ''' </summary>
        Public Property NKashikataHasseiGaku1KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku1KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored on its own beside the Karikata and Kashikata columns of the same period. Nothing
        ''' in this class computes it from them, so writing either side leaves this value unchanged
        ''' until the caller sets it.
        ''' </summary>
        Public Property NHasseiGaku1KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku1KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like HasseiGaku1KessanNashi, this balance is read and written independently. Nothing
        ''' here derives it from the period's amount columns or keeps it in step with them.
        ''' </summary>
        Public Property NZandaka1KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka1KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Haifu columns are separate cells from the plain Hassei and Zandaka ones. Changing
        ''' one does not alter the other, even within the same period.
        ''' </summary>
        Public Property NHaifuHasseiGaku1KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku1KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HaifuRuikei is held as its own column, like HaifuHassei. This class sums nothing into
        ''' it, so any total it carries is whatever the caller last wrote or the load supplied.
        ''' </summary>
        Public Property NHaifuRuikeiGaku1KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku1KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Period 2 follows the period-1 layout one for one, with the same raw and Decimal pair and
        ''' the same rewrapping of cast errors. Each property reads only its own column.
        ''' </summary>
        Public Property NKarikataHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Clearing this cell with DBNull.Value affects period 2 only. The period-1 and period-3
        ''' cells of the same row are separate columns.
        ''' </summary>
        Public Property NKashikataHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This cell may be DBNull even when the Karikata and Kashikata cells beside it hold
        ''' amounts, since nothing fills it from them.
        ''' </summary>
        Public Property NHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' As in period 1, this Decimal getter rewraps only InvalidCastException. A deleted row
        ''' still surfaces as DeletedRowInaccessibleException from the indexer.
        ''' </summary>
        Public Property Zandaka2KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the period-2 HaifuRuikei cell. Read it to tell an empty cell from a stored
        ''' zero before trusting the Decimal getter.
        ''' </summary>
        Public Property NHaifuRuikeiGaku2KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku2KessanNashi As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Period 3 starts with the same pattern: a raw Object property for its first amount
        ''' column, returning DBNull unchanged and clearing the cell when given DBNull.Value.
        ''' </summary>
        Public Property NKarikataHasseiGaku3KessanNashi As Object
            Get
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
