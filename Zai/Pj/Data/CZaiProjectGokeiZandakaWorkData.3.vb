' Null checks and null writes for the numbered amount columns of a typed DataRow, with one
' Is...Null function and one Set...Null sub per column. Each number from 2 to 12 carries the same
' six column kinds, and the run starts with two columns of series 1 and ends with two of series
' 13. Every method reaches its column through the row's tableC_ZaiProjectGokeiZandakaWork table
' object and takes that column's ColumnName. It then hands the name to DataRow: IsNull reads the
' cell, and the indexer writes System.Convert.DBNull. No method keeps state of its own; the only
' shared state is the owning table and the row's stored values, so any Set...Null is seen at once
' by the matching Is...Null. Calls may come in any order, but the row's table must hold columns
' with these names.
Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits DataSet

    Partial Public Class C_ZaiProjectGokeiZandakaWorkRow
        Inherits DataRow

        ''' <summary>
        ''' DataRow.IsNull(String) looks the name up in the table's Columns collection on each call
        ''' and reads the row's default version. It returns True for DBNull only, so a stored 0
        ''' gives False. A name that matched no column would make the lookup throw ArgumentException
        ''' rather than return False.
        ''' </summary>
        Public Function IsHaifuHasseiGaku1Null() As Boolean
            ' Taking the string from the column object instead of writing a literal keeps it in
            ' step with the name the table gave that column, even where that name differs from the
            ' method name.
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku1Column.ColumnName)
        End Function

        ''' <summary>
        ''' The write goes through the DataRow indexer, so the usual ADO.NET rules apply.
        ''' ColumnChanging and ColumnChanged fire, and an Unchanged row becomes Modified. A ReadOnly
        ''' column throws ReadOnlyException, and a column with AllowDBNull set to False throws
        ''' NoNullAllowedException.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku1Null()
            ' System.Convert.DBNull is the same object as DBNull.Value, so IsHaifuHasseiGaku1Null
            ' reports True straight after this line. RejectChanges on the row brings back the
            ' value held when changes were last accepted.
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Answers for the HaifuRuikeiGaku1 cell alone. Its result does not depend on
        ''' HaifuHasseiGaku1, so code that relies on both cells needs both checks.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears only HaifuRuikeiGaku1; HaifuHasseiGaku1 keeps its value, and nothing in this
        ''' class recalculates one cell from another.
        ''' </summary>
        Public Sub SetHaifuRuikeiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 2 starts here, and from here through series 12 each number has the same six
        ''' columns in the same order: KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka,
        ''' HaifuHasseiGaku and HaifuRuikeiGaku. Series 1 above has only its two Haifu pairs.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Setting KarikataHasseiGaku2 to DBNull leaves KashikataHasseiGaku2 and HasseiGaku2
        ''' untouched. No method here links the three cells, so code that wants all three empty must
        ''' call each Set...Null sub.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True means the HasseiGaku2 cell itself holds DBNull. The result is not derived from the
        ''' Karikata or Kashikata cells of series 2, which may still hold numbers.
        ''' </summary>
        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Zero is a value, not a null: a row holding 0 in Zandaka2 gives False here. Only
        ''' SetZandaka2Null or some other write of DBNull makes this check return True.
        ''' </summary>
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka2Column.ColumnName)
        End Function

        ''' <summary>
        ''' On a row made with NewRow and not yet added to the table, this write succeeds and the
        ''' row stays Detached. On a row already in the table, the same write marks it Modified
        ''' unless it is still Added.
        ''' </summary>
        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku2Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 3 repeats the series 2 layout column for column, and only the digit in the column
        ''' property changes. The lookup matches the whole name, so KarikataHasseiGaku3 never
        ''' resolves to a cell of another series.
        ''' </summary>
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only the default version is checked. After SetZandaka3Null on a row whose changes had
        ''' been accepted, this returns True while the Original version still holds the earlier
        ''' number until AcceptChanges runs.
        ''' </summary>
        Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka3Column.ColumnName)
        End Function

        ''' <summary>
        ''' Between BeginEdit and EndEdit this write goes to the proposed version, and
        ''' IsZandaka3Null already sees it because an editing row's default version is the proposed
        ''' one. CancelEdit undoes the write.
        ''' </summary>
        Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku3Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The series 4 pairs behave like those of series 2 and 3. Clearing a whole series still
        ''' takes six separate Set...Null calls, one per column.
        ''' </summary>
        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka4Column.ColumnName)
        End Function

        Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka4Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like every IsNull call here, this fails with DeletedRowInaccessibleException on a row
        ''' that has been deleted but not yet accepted, because such a row has no current version to
        ''' read.
        ''' </summary>
        Public Function IsHaifuHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku4Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 5 begins; the same six-column order holds, and each pair touches exactly one
        ''' cell.
        ''' </summary>
        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka5Column.ColumnName)
        End Function

        Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka5Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Haifu cell can be DBNull while Zandaka5 or HasseiGaku5 in the same series holds a
        ''' value. Each check reads exactly one cell and says nothing about its neighbours.
        ''' </summary>
        Public Function IsHaifuHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku5Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 6 begins with the same column order; the name string for each cell still comes
        ''' from the table's column object.
        ''' </summary>
        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka6Column.ColumnName)
        End Function

        ''' <summary>
        ''' Calling this twice leaves the stored value the same, since the cell simply holds DBNull
        ''' again. Each call still passes through the indexer and its change events.
        ''' </summary>
        Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku6Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 7 begins; as with the earlier series, clearing one column never clears or
        ''' recomputes another.
        ''' </summary>
        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka7Column.ColumnName)
        End Function

        Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku7Column.ColumnName)
        End Function

        ''' <summary>
        ''' A ColumnChanging handler sees this proposed DBNull and can throw to refuse it. In that
        ''' case the cell keeps its prior value and the exception reaches the caller of this sub.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku7Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 8 begins with the Karikata pair, in the same order as the other series.
        ''' </summary>
        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka8Column.ColumnName)
        End Function

        ''' <summary>
        ''' Only Zandaka8 is cleared; HasseiGaku8 and the Haifu cells of series 8 keep whatever they
        ''' held.
        ''' </summary>
        Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku8Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 9 begins; the six pairs follow below in the fixed order.
        ''' </summary>
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka9Column.ColumnName)
        End Function

        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value even on a Modified row. To learn whether the original value was
        ''' null, DataRow.IsNull with DataRowVersion.Original has to be called instead.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku9Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' From series 10 on, the number in each name has two digits. The lookup compares the full
        ''' name, so KarikataHasseiGaku10 and KarikataHasseiGaku1 stay distinct columns.
        ''' </summary>
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku10Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the series 10 Karikata cell only; the indexer rules described for series 1 apply
        ''' unchanged.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka10Column.ColumnName)
        End Function

        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku10Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 11 begins with the same six-column layout.
        ''' </summary>
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A value of 0 in Zandaka11 gives False; True comes only from DBNull in the current or,
        ''' while editing, the proposed version.
        ''' </summary>
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka11Column.ColumnName)
        End Function

        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku11Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 12 begins; it is the last number that has all six pairs.
        ''' </summary>
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka12Column.ColumnName)
        End Function

        ''' <summary>
        ''' On a row that is already Modified, clearing Zandaka12 changes only the current value;
        ''' the Original version keeps the earlier number.
        ''' </summary>
        Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku12Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Series 13 starts here with the Karikata pair, in the same column order as the earlier
        ''' series.
        ''' </summary>
        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only when KashikataHasseiGaku13 holds DBNull. A row with 0 here and DBNull
        ''' in KarikataHasseiGaku13 gives False from this check and True from
        ''' IsKarikataHasseiGaku13Null.
        ''' </summary>
        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku13Column.ColumnName)
        End Function

    End Class

End Class
