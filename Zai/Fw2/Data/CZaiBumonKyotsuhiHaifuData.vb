' Defines a DataSet subclass whose nested DataTable subclass caches one DataColumn reference per
' named column, so other members can reach columns through fields instead of looking them up by
' string each time. The table holds 168 such fields. Twelve are identity and attribute columns,
' and three of those form a composite key. The rest are 13 numbered groups of six amount columns,
' repeated once with the KessanNashi suffix and once without. Clone and CreateInstance keep copies
' of the table of this same type, and InitVars must run on any instance whose columns already
' exist so the cached fields point at that instance's own columns.
Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits DataSet

    Partial Public Class C_ZaiBumonKyotsuhiHaifuDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' First of three key columns; FindBy passes KyotsuhiBumonNaibuID, BumonNaibuID and
        ''' KamokuNaibuID in exactly this order, so the table's PrimaryKey must list these columns
        ''' in the same sequence for lookups to match.
        ''' </summary>
        Private columnKyotsuhiBumonNaibuID As DataColumn
        ''' <summary>
        ''' Second key column; it sits between KyotsuhiBumonNaibuID and KamokuNaibuID in the key
        ''' array that FindBy builds, so reordering it changes which row a lookup hits.
        ''' </summary>
        Private columnBumonNaibuID As DataColumn
        ''' <summary>
        ''' Third key column; with the two above it must identify one row, because Rows.Find returns
        ''' a single row per key array.
        ''' </summary>
        Private columnKamokuNaibuID As DataColumn
        ''' <summary>
        ''' The nine fields from here through ShukeisakiNaibuID cache descriptive and classification
        ''' columns that are not part of the lookup key; InitVars binds each by its exact column
        ''' name.
        ''' </summary>
        Private columnBumonCode As DataColumn
        Private columnKamokuCode As DataColumn
        Private columnKamokuCodeChar As DataColumn
        Private columnKamokuHyojiName As DataColumn
        Private columnKariKashiKbn As DataColumn
        Private columnHyoKbn As DataColumn
        Private columnLevelKbn As DataColumn
        Private columnSeifuKbn As DataColumn
        ''' <summary>
        ''' Last of the twelve non-amount columns; everything after it follows the six-per-index
        ''' amount pattern.
        ''' </summary>
        Private columnShukeisakiNaibuID As DataColumn
        ''' <summary>
        ''' Start of the suffixed amount block: indexes 1 through 13, each with six columns in a
        ''' fixed order (Karikata, Kashikata, Hassei, Zandaka, HaifuHassei, HaifuRuikei), all ending
        ''' in KessanNashi. That gives 78 fields here.
        ''' </summary>
        Private columnKarikataHasseiGaku1KessanNashi As DataColumn
        Private columnKashikataHasseiGaku1KessanNashi As DataColumn
        Private columnHasseiGaku1KessanNashi As DataColumn
        Private columnZandaka1KessanNashi As DataColumn
        Private columnHaifuHasseiGaku1KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku1KessanNashi As DataColumn
        ''' <summary>
        ''' Index 2 repeats the six-column order of index 1, and each later index does the same, so
        ''' field position N within a group always means the same kind of column for every index.
        ''' </summary>
        Private columnKarikataHasseiGaku2KessanNashi As DataColumn
        Private columnKashikataHasseiGaku2KessanNashi As DataColumn
        Private columnHasseiGaku2KessanNashi As DataColumn
        Private columnZandaka2KessanNashi As DataColumn
        Private columnHaifuHasseiGaku2KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku2KessanNashi As DataColumn
        Private columnKarikataHasseiGaku3KessanNashi As DataColumn
        Private columnKashikataHasseiGaku3KessanNashi As DataColumn
        Private columnHasseiGaku3KessanNashi As DataColumn
        Private columnZandaka3KessanNashi As DataColumn
        Private columnHaifuHasseiGaku3KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku3KessanNashi As DataColumn
        Private columnKarikataHasseiGaku4KessanNashi As DataColumn
        Private columnKashikataHasseiGaku4KessanNashi As DataColumn
        Private columnHasseiGaku4KessanNashi As DataColumn
        Private columnZandaka4KessanNashi As DataColumn
        Private columnHaifuHasseiGaku4KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku4KessanNashi As DataColumn
        ''' <summary>
        ''' Index 5 of the suffixed block; every index from 1 to 13 keeps the same six-column
        ''' layout, so code that walks the indexes can build names by inserting the number.
        ''' </summary>
        Private columnKarikataHasseiGaku5KessanNashi As DataColumn
        Private columnKashikataHasseiGaku5KessanNashi As DataColumn
        Private columnHasseiGaku5KessanNashi As DataColumn
        Private columnZandaka5KessanNashi As DataColumn
        Private columnHaifuHasseiGaku5KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku5KessanNashi As DataColumn
        Private columnKarikataHasseiGaku6KessanNashi As DataColumn
        Private columnKashikataHasseiGaku6KessanNashi As DataColumn
        Private columnHasseiGaku6KessanNashi As DataColumn
        Private columnZandaka6KessanNashi As DataColumn
        Private columnHaifuHasseiGaku6KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku6KessanNashi As DataColumn
        Private columnKarikataHasseiGaku7KessanNashi As DataColumn
        Private columnKashikataHasseiGaku7KessanNashi As DataColumn
        Private columnHasseiGaku7KessanNashi As DataColumn
        Private columnZandaka7KessanNashi As DataColumn
        Private columnHaifuHasseiGaku7KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku7KessanNashi As DataColumn
        Private columnKarikataHasseiGaku8KessanNashi As DataColumn
        Private columnKashikataHasseiGaku8KessanNashi As DataColumn
        Private columnHasseiGaku8KessanNashi As DataColumn
        Private columnZandaka8KessanNashi As DataColumn
        Private columnHaifuHasseiGaku8KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku8KessanNashi As DataColumn
        Private columnKarikataHasseiGaku9KessanNashi As DataColumn
        Private columnKashikataHasseiGaku9KessanNashi As DataColumn
        Private columnHasseiGaku9KessanNashi As DataColumn
        Private columnZandaka9KessanNashi As DataColumn
        Private columnHaifuHasseiGaku9KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku9KessanNashi As DataColumn
        Private columnKarikataHasseiGaku10KessanNashi As DataColumn
        Private columnKashikataHasseiGaku10KessanNashi As DataColumn
        Private columnHasseiGaku10KessanNashi As DataColumn
        Private columnZandaka10KessanNashi As DataColumn
        Private columnHaifuHasseiGaku10KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku10KessanNashi As DataColumn
        Private columnKarikataHasseiGaku11KessanNashi As DataColumn
        Private columnKashikataHasseiGaku11KessanNashi As DataColumn
        Private columnHasseiGaku11KessanNashi As DataColumn
        Private columnZandaka11KessanNashi As DataColumn
        Private columnHaifuHasseiGaku11KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku11KessanNashi As DataColumn
        Private columnKarikataHasseiGaku12KessanNashi As DataColumn
        Private columnKashikataHasseiGaku12KessanNashi As DataColumn
        Private columnHasseiGaku12KessanNashi As DataColumn
        Private columnZandaka12KessanNashi As DataColumn
        Private columnHaifuHasseiGaku12KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku12KessanNashi As DataColumn
        ''' <summary>
        ''' Index 13 closes the suffixed block; there is no index 0 and no index above 13 in either
        ''' block.
        ''' </summary>
        Private columnKarikataHasseiGaku13KessanNashi As DataColumn
        Private columnKashikataHasseiGaku13KessanNashi As DataColumn
        Private columnHasseiGaku13KessanNashi As DataColumn
        Private columnZandaka13KessanNashi As DataColumn
        Private columnHaifuHasseiGaku13KessanNashi As DataColumn
        Private columnHaifuRuikeiGaku13KessanNashi As DataColumn
        ''' <summary>
        ''' Start of the unsuffixed amount block. It mirrors the suffixed block exactly, with the
        ''' same 13 indexes, the same six columns per index and the same order, but without the
        ''' KessanNashi ending, giving another 78 fields. A suffixed field and its unsuffixed twin
        ''' are separate columns, so changing one name leaves the other unaffected.
        ''' </summary>
        Private columnKarikataHasseiGaku1 As DataColumn
        Private columnKashikataHasseiGaku1 As DataColumn
        Private columnHasseiGaku1 As DataColumn
        Private columnZandaka1 As DataColumn
        Private columnHaifuHasseiGaku1 As DataColumn
        Private columnHaifuRuikeiGaku1 As DataColumn
        Private columnKarikataHasseiGaku2 As DataColumn
        Private columnKashikataHasseiGaku2 As DataColumn
        Private columnHasseiGaku2 As DataColumn
        Private columnZandaka2 As DataColumn
        Private columnHaifuHasseiGaku2 As DataColumn
        Private columnHaifuRuikeiGaku2 As DataColumn
        Private columnKarikataHasseiGaku3 As DataColumn
        Private columnKashikataHasseiGaku3 As DataColumn
        Private columnHasseiGaku3 As DataColumn
        Private columnZandaka3 As DataColumn
        Private columnHaifuHasseiGaku3 As DataColumn
        Private columnHaifuRuikeiGaku3 As DataColumn
        Private columnKarikataHasseiGaku4 As DataColumn
        Private columnKashikataHasseiGaku4 As DataColumn
        Private columnHasseiGaku4 As DataColumn
        Private columnZandaka4 As DataColumn
        Private columnHaifuHasseiGaku4 As DataColumn
        Private columnHaifuRuikeiGaku4 As DataColumn
        Private columnKarikataHasseiGaku5 As DataColumn
        Private columnKashikataHasseiGaku5 As DataColumn
        Private columnHasseiGaku5 As DataColumn
        Private columnZandaka5 As DataColumn
        Private columnHaifuHasseiGaku5 As DataColumn
        Private columnHaifuRuikeiGaku5 As DataColumn
        Private columnKarikataHasseiGaku6 As DataColumn
        Private columnKashikataHasseiGaku6 As DataColumn
        Private columnHasseiGaku6 As DataColumn
        Private columnZandaka6 As DataColumn
        Private columnHaifuHasseiGaku6 As DataColumn
        Private columnHaifuRuikeiGaku6 As DataColumn
        Private columnKarikataHasseiGaku7 As DataColumn
        Private columnKashikataHasseiGaku7 As DataColumn
        Private columnHasseiGaku7 As DataColumn
        Private columnZandaka7 As DataColumn
        Private columnHaifuHasseiGaku7 As DataColumn
        Private columnHaifuRuikeiGaku7 As DataColumn
        Private columnKarikataHasseiGaku8 As DataColumn
        Private columnKashikataHasseiGaku8 As DataColumn
        Private columnHasseiGaku8 As DataColumn
        Private columnZandaka8 As DataColumn
        Private columnHaifuHasseiGaku8 As DataColumn
        Private columnHaifuRuikeiGaku8 As DataColumn
        Private columnKarikataHasseiGaku9 As DataColumn
        Private columnKashikataHasseiGaku9 As DataColumn
        Private columnHasseiGaku9 As DataColumn
        Private columnZandaka9 As DataColumn
        Private columnHaifuHasseiGaku9 As DataColumn
        Private columnHaifuRuikeiGaku9 As DataColumn
        Private columnKarikataHasseiGaku10 As DataColumn
        Private columnKashikataHasseiGaku10 As DataColumn
        Private columnHasseiGaku10 As DataColumn
        Private columnZandaka10 As DataColumn
        Private columnHaifuHasseiGaku10 As DataColumn
        Private columnHaifuRuikeiGaku10 As DataColumn
        Private columnKarikataHasseiGaku11 As DataColumn
        Private columnKashikataHasseiGaku11 As DataColumn
        Private columnHasseiGaku11 As DataColumn
        Private columnZandaka11 As DataColumn
        Private columnHaifuHasseiGaku11 As DataColumn
        Private columnHaifuRuikeiGaku11 As DataColumn
        Private columnKarikataHasseiGaku12 As DataColumn
        Private columnKashikataHasseiGaku12 As DataColumn
        Private columnHasseiGaku12 As DataColumn
        Private columnZandaka12 As DataColumn
        Private columnHaifuHasseiGaku12 As DataColumn
        Private columnHaifuRuikeiGaku12 As DataColumn
        ''' <summary>
        ''' Index 13 of the unsuffixed block; HaifuRuikeiGaku13 below is the last of the 168 cached
        ''' columns.
        ''' </summary>
        Private columnKarikataHasseiGaku13 As DataColumn
        Private columnKashikataHasseiGaku13 As DataColumn
        Private columnHasseiGaku13 As DataColumn
        Private columnZandaka13 As DataColumn
        Private columnHaifuHasseiGaku13 As DataColumn
        Private columnHaifuRuikeiGaku13 As DataColumn

        ''' <summary>
        ''' Looks up one row by the three-part key. The argument order must match the PrimaryKey
        ''' column order, not the parameter names: for a call with (1, 2, 3), Find compares 1 with
        ''' the first key column, 2 with the second and 3 with the third.
        ''' </summary>
        Public Function FindByKyotsuhiBumonNaibuIDBumonNaibuIDKamokuNaibuID(ByVal KyotsuhiBumonNaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer) As C_ZaiBumonKyotsuhiHaifuRow
            ' Rows.Find throws MissingPrimaryKeyException when the table has no PrimaryKey and
            ' returns Nothing when no row matches. CType on Nothing yields Nothing, so callers
            ' must test for Nothing. The cast succeeds only when the stored rows are
            ' C_ZaiBumonKyotsuhiHaifuRow instances.
            Return CType(Me.Rows.Find(New Object() {KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID}), C_ZaiBumonKyotsuhiHaifuRow)
        End Function

        ''' <summary>
        ''' Implements IEnumerable so a For Each over the table itself walks its rows; elements come
        ''' back typed as Object and must be cast to the row type by the caller.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Delegates to the row collection's enumerator, so rows are yielded in the
            ' collection's order and the table adds no filtering or copying of its own.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Produces an empty table with the same schema as this one. DataTable.Clone copies
        ''' columns, constraints and keys but no rows, so a source with 168 columns and 500 rows
        ''' yields a clone with 168 columns and 0 rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone obtains its new instance through CreateInstance, which is overridden
            ' below to return this subclass; that is why the CType here succeeds rather than
            ' failing on a plain DataTable.
            Dim cln As C_ZaiBumonKyotsuhiHaifuDataTable = CType(MyBase.Clone, C_ZaiBumonKyotsuhiHaifuDataTable)
            ' Re-binds the 168 cached column fields to the clone's own copied columns. Without
            ' this step the clone's fields would not refer to its own columns, so code using them
            ' through the clone would read the wrong table's columns or none.
            cln.InitVars()
            ' The returned value is typed as DataTable to satisfy the override, but it is really a
            ' C_ZaiBumonKyotsuhiHaifuDataTable with its fields already bound.
            Return cln
        End Function

        ''' <summary>
        ''' DataTable uses CreateInstance when it needs a fresh table of the same kind, as in Clone.
        ''' Overriding it keeps such copies of this subclass, so casts back to
        ''' C_ZaiBumonKyotsuhiHaifuDataTable and calls to its members work.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' Returns a new, separate table; Clone fills in the schema afterward, so this instance
            ' must not be assumed to have columns yet.
            Return New C_ZaiBumonKyotsuhiHaifuDataTable
        End Function

        ''' <summary>
        ''' Fills every cached column field by looking up its name in this table's Columns
        ''' collection. It must run after the columns exist, as Clone does after the schema is
        ''' copied, because a lookup of a name not yet present returns Nothing rather than throwing.
        ''' Running it twice is harmless, since each assignment simply looks the same name up again.
        ''' </summary>
        Friend Sub InitVars()
            ' The three key columns are bound first, but each lookup is independent of the others,
            ' so the order of these assignments has no effect on the result.
            Me.columnKyotsuhiBumonNaibuID = Me.Columns("KyotsuhiBumonNaibuID")
            Me.columnBumonNaibuID = Me.Columns("BumonNaibuID")
            Me.columnKamokuNaibuID = Me.Columns("KamokuNaibuID")
            ' A name that differs from the schema's column name leaves the matching field Nothing
            ' without any error here, so a rename in the schema must be matched in the string on
            ' this line and its field.
            Me.columnBumonCode = Me.Columns("BumonCode")
            Me.columnKamokuCode = Me.Columns("KamokuCode")
            Me.columnKamokuCodeChar = Me.Columns("KamokuCodeChar")
            Me.columnKamokuHyojiName = Me.Columns("KamokuHyojiName")
            Me.columnKariKashiKbn = Me.Columns("KariKashiKbn")
            Me.columnHyoKbn = Me.Columns("HyoKbn")
            Me.columnLevelKbn = Me.Columns("LevelKbn")
            Me.columnSeifuKbn = Me.Columns("SeifuKbn")
            Me.columnShukeisakiNaibuID = Me.Columns("ShukeisakiNaibuID")
            ' Binds the 78 suffixed amount columns, index 1 through 13, six per index, in the same
            ' order as the field declarations; the string on each line must equal the column name
            ' that the schema actually uses.
            Me.columnKarikataHasseiGaku1KessanNashi = Me.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = Me.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = Me.Columns("HasseiGaku1KessanNashi")
            Me.columnZandaka1KessanNashi = Me.Columns("Zandaka1KessanNashi")
            Me.columnHaifuHasseiGaku1KessanNashi = Me.Columns("HaifuHasseiGaku1KessanNashi")
            Me.columnHaifuRuikeiGaku1KessanNashi = Me.Columns("HaifuRuikeiGaku1KessanNashi")
            ' Each index repeats the same six lookups with only the number changed, so a missing
            ' or misspelled index shows up as a single Nothing field rather than a shifted set.
            Me.columnKarikataHasseiGaku2KessanNashi = Me.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = Me.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = Me.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = Me.Columns("Zandaka2KessanNashi")
            Me.columnHaifuHasseiGaku2KessanNashi = Me.Columns("HaifuHasseiGaku2KessanNashi")
            Me.columnHaifuRuikeiGaku2KessanNashi = Me.Columns("HaifuRuikeiGaku2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = Me.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = Me.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = Me.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = Me.Columns("Zandaka3KessanNashi")
            Me.columnHaifuHasseiGaku3KessanNashi = Me.Columns("HaifuHasseiGaku3KessanNashi")
            Me.columnHaifuRuikeiGaku3KessanNashi = Me.Columns("HaifuRuikeiGaku3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = Me.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = Me.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = Me.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = Me.Columns("Zandaka4KessanNashi")
            Me.columnHaifuHasseiGaku4KessanNashi = Me.Columns("HaifuHasseiGaku4KessanNashi")
            Me.columnHaifuRuikeiGaku4KessanNashi = Me.Columns("HaifuRuikeiGaku4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = Me.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = Me.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = Me.Columns("HasseiGaku5KessanNashi")
            Me.columnZandaka5KessanNashi = Me.Columns("Zandaka5KessanNashi")
            Me.columnHaifuHasseiGaku5KessanNashi = Me.Columns("HaifuHasseiGaku5KessanNashi")
            Me.columnHaifuRuikeiGaku5KessanNashi = Me.Columns("HaifuRuikeiGaku5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = Me.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = Me.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = Me.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = Me.Columns("Zandaka6KessanNashi")
            Me.columnHaifuHasseiGaku6KessanNashi = Me.Columns("HaifuHasseiGaku6KessanNashi")
            Me.columnHaifuRuikeiGaku6KessanNashi = Me.Columns("HaifuRuikeiGaku6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = Me.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = Me.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = Me.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = Me.Columns("Zandaka7KessanNashi")
            Me.columnHaifuHasseiGaku7KessanNashi = Me.Columns("HaifuHasseiGaku7KessanNashi")
            Me.columnHaifuRuikeiGaku7KessanNashi = Me.Columns("HaifuRuikeiGaku7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = Me.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = Me.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = Me.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = Me.Columns("Zandaka8KessanNashi")
            Me.columnHaifuHasseiGaku8KessanNashi = Me.Columns("HaifuHasseiGaku8KessanNashi")
            Me.columnHaifuRuikeiGaku8KessanNashi = Me.Columns("HaifuRuikeiGaku8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = Me.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = Me.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = Me.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = Me.Columns("Zandaka9KessanNashi")
            Me.columnHaifuHasseiGaku9KessanNashi = Me.Columns("HaifuHasseiGaku9KessanNashi")
            Me.columnHaifuRuikeiGaku9KessanNashi = Me.Columns("HaifuRuikeiGaku9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = Me.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = Me.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = Me.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = Me.Columns("Zandaka10KessanNashi")
            Me.columnHaifuHasseiGaku10KessanNashi = Me.Columns("HaifuHasseiGaku10KessanNashi")
            Me.columnHaifuRuikeiGaku10KessanNashi = Me.Columns("HaifuRuikeiGaku10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = Me.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = Me.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = Me.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = Me.Columns("Zandaka11KessanNashi")
            Me.columnHaifuHasseiGaku11KessanNashi = Me.Columns("HaifuHasseiGaku11KessanNashi")
            Me.columnHaifuRuikeiGaku11KessanNashi = Me.Columns("HaifuRuikeiGaku11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = Me.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = Me.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = Me.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = Me.Columns("Zandaka12KessanNashi")
            Me.columnHaifuHasseiGaku12KessanNashi = Me.Columns("HaifuHasseiGaku12KessanNashi")
            Me.columnHaifuRuikeiGaku12KessanNashi = Me.Columns("HaifuRuikeiGaku12KessanNashi")
            ' Last index of the suffixed block; after this line all 90 fields up to
            ' HaifuRuikeiGaku13KessanNashi are bound.
            Me.columnKarikataHasseiGaku13KessanNashi = Me.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = Me.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = Me.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = Me.Columns("Zandaka13KessanNashi")
            Me.columnHaifuHasseiGaku13KessanNashi = Me.Columns("HaifuHasseiGaku13KessanNashi")
            Me.columnHaifuRuikeiGaku13KessanNashi = Me.Columns("HaifuRuikeiGaku13KessanNashi")
            ' Binds the 78 unsuffixed amount columns. These strings omit KessanNashi, so
            ' "HasseiGaku1" and "HasseiGaku1KessanNashi" resolve to two different columns and two
            ' different fields.
            Me.columnKarikataHasseiGaku1 = Me.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = Me.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = Me.Columns("HasseiGaku1")
            Me.columnZandaka1 = Me.Columns("Zandaka1")
            Me.columnHaifuHasseiGaku1 = Me.Columns("HaifuHasseiGaku1")
            Me.columnHaifuRuikeiGaku1 = Me.Columns("HaifuRuikeiGaku1")
            Me.columnKarikataHasseiGaku2 = Me.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = Me.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = Me.Columns("HasseiGaku2")
            Me.columnZandaka2 = Me.Columns("Zandaka2")
            Me.columnHaifuHasseiGaku2 = Me.Columns("HaifuHasseiGaku2")
            Me.columnHaifuRuikeiGaku2 = Me.Columns("HaifuRuikeiGaku2")
            Me.columnKarikataHasseiGaku3 = Me.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = Me.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = Me.Columns("HasseiGaku3")
            Me.columnZandaka3 = Me.Columns("Zandaka3")
            Me.columnHaifuHasseiGaku3 = Me.Columns("HaifuHasseiGaku3")
            Me.columnHaifuRuikeiGaku3 = Me.Columns("HaifuRuikeiGaku3")
            Me.columnKarikataHasseiGaku4 = Me.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = Me.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = Me.Columns("HasseiGaku4")
            Me.columnZandaka4 = Me.Columns("Zandaka4")
            Me.columnHaifuHasseiGaku4 = Me.Columns("HaifuHasseiGaku4")
            Me.columnHaifuRuikeiGaku4 = Me.Columns("HaifuRuikeiGaku4")
            Me.columnKarikataHasseiGaku5 = Me.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = Me.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = Me.Columns("HasseiGaku5")
            Me.columnZandaka5 = Me.Columns("Zandaka5")
            Me.columnHaifuHasseiGaku5 = Me.Columns("HaifuHasseiGaku5")
            Me.columnHaifuRuikeiGaku5 = Me.Columns("HaifuRuikeiGaku5")
            Me.columnKarikataHasseiGaku6 = Me.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = Me.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = Me.Columns("HasseiGaku6")
            Me.columnZandaka6 = Me.Columns("Zandaka6")
            Me.columnHaifuHasseiGaku6 = Me.Columns("HaifuHasseiGaku6")
            Me.columnHaifuRuikeiGaku6 = Me.Columns("HaifuRuikeiGaku6")
            Me.columnKarikataHasseiGaku7 = Me.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = Me.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = Me.Columns("HasseiGaku7")
            Me.columnZandaka7 = Me.Columns("Zandaka7")
            Me.columnHaifuHasseiGaku7 = Me.Columns("HaifuHasseiGaku7")
            Me.columnHaifuRuikeiGaku7 = Me.Columns("HaifuRuikeiGaku7")
            Me.columnKarikataHasseiGaku8 = Me.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = Me.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = Me.Columns("HasseiGaku8")
            Me.columnZandaka8 = Me.Columns("Zandaka8")
            Me.columnHaifuHasseiGaku8 = Me.Columns("HaifuHasseiGaku8")
            Me.columnHaifuRuikeiGaku8 = Me.Columns("HaifuRuikeiGaku8")
            Me.columnKarikataHasseiGaku9 = Me.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = Me.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = Me.Columns("HasseiGaku9")
            Me.columnZandaka9 = Me.Columns("Zandaka9")
            Me.columnHaifuHasseiGaku9 = Me.Columns("HaifuHasseiGaku9")
            Me.columnHaifuRuikeiGaku9 = Me.Columns("HaifuRuikeiGaku9")
            Me.columnKarikataHasseiGaku10 = Me.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = Me.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = Me.Columns("HasseiGaku10")
            Me.columnZandaka10 = Me.Columns("Zandaka10")
            Me.columnHaifuHasseiGaku10 = Me.Columns("HaifuHasseiGaku10")
            Me.columnHaifuRuikeiGaku10 = Me.Columns("HaifuRuikeiGaku10")
            Me.columnKarikataHasseiGaku11 = Me.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = Me.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = Me.Columns("HasseiGaku11")
            Me.columnZandaka11 = Me.Columns("Zandaka11")
            Me.columnHaifuHasseiGaku11 = Me.Columns("HaifuHasseiGaku11")
            Me.columnHaifuRuikeiGaku11 = Me.Columns("HaifuRuikeiGaku11")
            Me.columnKarikataHasseiGaku12 = Me.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = Me.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = Me.Columns("HasseiGaku12")
            Me.columnZandaka12 = Me.Columns("Zandaka12")
            Me.columnHaifuHasseiGaku12 = Me.Columns("HaifuHasseiGaku12")
            Me.columnHaifuRuikeiGaku12 = Me.Columns("HaifuRuikeiGaku12")
            ' Final index of the unsuffixed block; the six lookups here complete the mapping for
            ' index 13.
            Me.columnKarikataHasseiGaku13 = Me.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = Me.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = Me.Columns("HasseiGaku13")
            Me.columnZandaka13 = Me.Columns("Zandaka13")
            Me.columnHaifuHasseiGaku13 = Me.Columns("HaifuHasseiGaku13")
            ' Last assignment; once it runs, all 168 fields reflect the current Columns
            ' collection, and any field whose name was absent stays Nothing.
            Me.columnHaifuRuikeiGaku13 = Me.Columns("HaifuRuikeiGaku13")
        End Sub

    End Class

End Class
