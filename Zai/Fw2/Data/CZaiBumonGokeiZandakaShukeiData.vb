' Gives code typed access to a table of 166 columns: ten key and descriptive columns, then two
' parallel blocks of amounts, each with six amounts for every one of 13 periods. The nested table
' class keeps one field per column, and InitVars fills every field by looking up its column by
' name in the table's own collection. Clone asks the base class for a copy of the schema, which
' builds the new table through CreateInstance. It then runs InitVars on that copy so the copy's
' fields point at the copy's own columns. GetEnumerator lets For Each walk the rows. The column
' fields are the only state these members share, and they hold Nothing until InitVars has run
' against a collection that holds the expected names.
Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaShukeiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Fields that point at this table's columns. Only InitVars assigns them. There are 166: 10
        ''' key and descriptive columns, then two blocks of 13 periods × 6 amounts (10 + 2 × 78).
        ''' </summary>
        Private columnBumonNaibuID As DataColumn
        
        ''' <summary>
        ''' Key field 2 of 10. The key and descriptive fields take overall positions 1 to 10, so the
        ''' KessanNashi block begins at overall position 11.
        ''' </summary>
        Private columnBumonCode As DataColumn
        
        Private columnGokeiNaibuID As DataColumn
        
        ''' <summary>
        ''' Key field 4. GokeiCode and GokeiCodeChar are separate columns with separate lookups, and
        ''' neither name is a prefix match for the other, because lookups compare whole names.
        ''' </summary>
        Private columnGokeiCode As DataColumn
        
        Private columnGokeiCodeChar As DataColumn
        
        Private columnGokeiHyojiName As DataColumn
        
        Private columnHyoKbn As DataColumn
        
        Private columnLevelKbn As DataColumn
        
        Private columnSeifuKbn As DataColumn
        
        ''' <summary>
        ''' Tenth and last key field. The next field, at overall position 11, opens the KessanNashi
        ''' block.
        ''' </summary>
        Private columnShukeisakiNaibuID As DataColumn
        
        ''' <summary>
        ''' Start of the KessanNashi block. Each period has six fields in a fixed order: Karikata,
        ''' Kashikata, Hassei, Zandaka, HaifuHassei, HaifuRuikei. Period n starts at position 6 × (n
        ''' − 1) + 1 of the block, so period 2 starts at the 7th field and period 13 at the 73rd.
        ''' </summary>
        Private columnKarikataHasseiGaku1KessanNashi As DataColumn
        
        ''' <summary>
        ''' Block position 2 and overall position 12. Its twin in the unsuffixed block,
        ''' KashikataHasseiGaku1, sits at overall position 90. Every twin sits 78 places after its
        ''' KessanNashi partner, since 10 + 78 + 2 = 90.
        ''' </summary>
        Private columnKashikataHasseiGaku1KessanNashi As DataColumn
        
        Private columnHasseiGaku1KessanNashi As DataColumn
        
        ''' <summary>
        ''' Fourth amount of period 1, at block position 4 and overall position 14. Zandaka is
        ''' always the fourth of the six, so ZandakaNKessanNashi sits at block position 6 × (N − 1)
        ''' + 4. For period 3 that gives 16.
        ''' </summary>
        Private columnZandaka1KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku1KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku1KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 2 at overall position 17. Period n of this block starts overall at 6 × n +
        ''' 5, which is 11 for period 1 and 17 here.
        ''' </summary>
        Private columnKarikataHasseiGaku2KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku2KessanNashi As DataColumn
        
        Private columnHasseiGaku2KessanNashi As DataColumn
        
        Private columnZandaka2KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku2KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku2KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 3: block position 13, overall position 23.
        ''' </summary>
        Private columnKarikataHasseiGaku3KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku3KessanNashi As DataColumn
        
        Private columnHasseiGaku3KessanNashi As DataColumn
        
        Private columnZandaka3KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku3KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku3KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 4: block position 19, overall position 29, from 6 × 4 + 5.
        ''' </summary>
        Private columnKarikataHasseiGaku4KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku4KessanNashi As DataColumn
        
        Private columnHasseiGaku4KessanNashi As DataColumn
        
        Private columnZandaka4KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku4KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku4KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 5: block position 25, overall position 35.
        ''' </summary>
        Private columnKarikataHasseiGaku5KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku5KessanNashi As DataColumn
        
        Private columnHasseiGaku5KessanNashi As DataColumn
        
        Private columnZandaka5KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku5KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku5KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 6: block position 31, overall position 41. Periods 1 to 6 take up the first
        ''' 36 fields of the block.
        ''' </summary>
        Private columnKarikataHasseiGaku6KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku6KessanNashi As DataColumn
        
        Private columnHasseiGaku6KessanNashi As DataColumn
        
        Private columnZandaka6KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku6KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku6KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 7, the middle of the 13 periods: block position 37, overall position 47.
        ''' Six periods lie on either side of it.
        ''' </summary>
        Private columnKarikataHasseiGaku7KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku7KessanNashi As DataColumn
        
        Private columnHasseiGaku7KessanNashi As DataColumn
        
        Private columnZandaka7KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku7KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku7KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 8: block position 43, overall position 53.
        ''' </summary>
        Private columnKarikataHasseiGaku8KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku8KessanNashi As DataColumn
        
        Private columnHasseiGaku8KessanNashi As DataColumn
        
        Private columnZandaka8KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku8KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku8KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 9: block position 49, overall position 59.
        ''' </summary>
        Private columnKarikataHasseiGaku9KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku9KessanNashi As DataColumn
        
        Private columnHasseiGaku9KessanNashi As DataColumn
        
        Private columnZandaka9KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku9KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku9KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 10: block position 55, overall position 65. Period numbers carry no zero
        ''' padding, so this name differs from KarikataHasseiGaku1KessanNashi by a single extra
        ''' character. A lookup matches the whole name, so neither can bind the other's column.
        ''' </summary>
        Private columnKarikataHasseiGaku10KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku10KessanNashi As DataColumn
        
        Private columnHasseiGaku10KessanNashi As DataColumn
        
        Private columnZandaka10KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku10KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku10KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 11: block position 61, overall position 71.
        ''' </summary>
        Private columnKarikataHasseiGaku11KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku11KessanNashi As DataColumn
        
        Private columnHasseiGaku11KessanNashi As DataColumn
        
        Private columnZandaka11KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku11KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku11KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens period 12: block position 67, overall position 77.
        ''' </summary>
        Private columnKarikataHasseiGaku12KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku12KessanNashi As DataColumn
        
        Private columnHasseiGaku12KessanNashi As DataColumn
        
        Private columnZandaka12KessanNashi As DataColumn
        
        Private columnHaifuHasseiGaku12KessanNashi As DataColumn
        
        Private columnHaifuRuikeiGaku12KessanNashi As DataColumn
        
        ''' <summary>
        ''' Opens the final period, period 13, at overall position 83, from 6 × 13 + 5.
        ''' </summary>
        Private columnKarikataHasseiGaku13KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku13KessanNashi As DataColumn
        
        Private columnHasseiGaku13KessanNashi As DataColumn
        
        Private columnZandaka13KessanNashi As DataColumn
        
        ''' <summary>
        ''' Fifth amount of period 13: block position 77, overall position 87. Only
        ''' HaifuRuikeiGaku13KessanNashi follows it in this block.
        ''' </summary>
        Private columnHaifuHasseiGaku13KessanNashi As DataColumn
        
        ''' <summary>
        ''' Last field of the KessanNashi block. Periods run only from 1 to 13; there is no period 0
        ''' or 14.
        ''' </summary>
        Private columnHaifuRuikeiGaku13KessanNashi As DataColumn
        
        ''' <summary>
        ''' Start of the unsuffixed block. It mirrors the KessanNashi block one for one, with the
        ''' same six amounts per period, in the same order, over the same 13 periods. A measure or
        ''' period added to one block needs its twin in the other, in InitVars as well.
        ''' </summary>
        Private columnKarikataHasseiGaku1 As DataColumn
        
        ''' <summary>
        ''' Block position 2 and overall position 90. Its KessanNashi twin is at overall position
        ''' 12, 78 places earlier.
        ''' </summary>
        Private columnKashikataHasseiGaku1 As DataColumn
        
        Private columnHasseiGaku1 As DataColumn
        
        ''' <summary>
        ''' Fourth amount of period 1 at overall position 92, paired with Zandaka1KessanNashi at 14.
        ''' </summary>
        Private columnZandaka1 As DataColumn
        
        Private columnHaifuHasseiGaku1 As DataColumn
        
        Private columnHaifuRuikeiGaku1 As DataColumn
        
        ''' <summary>
        ''' Opens period 2 of the unsuffixed block at overall position 95. Period n here starts
        ''' overall at 6 × n + 83, which is 89 for period 1 and 95 here.
        ''' </summary>
        Private columnKarikataHasseiGaku2 As DataColumn
        
        Private columnKashikataHasseiGaku2 As DataColumn
        
        Private columnHasseiGaku2 As DataColumn
        
        Private columnZandaka2 As DataColumn
        
        Private columnHaifuHasseiGaku2 As DataColumn
        
        Private columnHaifuRuikeiGaku2 As DataColumn
        
        ''' <summary>
        ''' Opens period 3: overall position 101, twin at 23.
        ''' </summary>
        Private columnKarikataHasseiGaku3 As DataColumn
        
        Private columnKashikataHasseiGaku3 As DataColumn
        
        Private columnHasseiGaku3 As DataColumn
        
        Private columnZandaka3 As DataColumn
        
        Private columnHaifuHasseiGaku3 As DataColumn
        
        Private columnHaifuRuikeiGaku3 As DataColumn
        
        ''' <summary>
        ''' Opens period 4: overall position 107, twin at 29.
        ''' </summary>
        Private columnKarikataHasseiGaku4 As DataColumn
        
        Private columnKashikataHasseiGaku4 As DataColumn
        
        Private columnHasseiGaku4 As DataColumn
        
        Private columnZandaka4 As DataColumn
        
        Private columnHaifuHasseiGaku4 As DataColumn
        
        Private columnHaifuRuikeiGaku4 As DataColumn
        
        ''' <summary>
        ''' Opens period 5: overall position 113, twin at 35.
        ''' </summary>
        Private columnKarikataHasseiGaku5 As DataColumn
        
        Private columnKashikataHasseiGaku5 As DataColumn
        
        Private columnHasseiGaku5 As DataColumn
        
        Private columnZandaka5 As DataColumn
        
        Private columnHaifuHasseiGaku5 As DataColumn
        
        Private columnHaifuRuikeiGaku5 As DataColumn
        
        ''' <summary>
        ''' Opens period 6: overall position 119, twin at 41.
        ''' </summary>
        Private columnKarikataHasseiGaku6 As DataColumn
        
        Private columnKashikataHasseiGaku6 As DataColumn
        
        Private columnHasseiGaku6 As DataColumn
        
        Private columnZandaka6 As DataColumn
        
        Private columnHaifuHasseiGaku6 As DataColumn
        
        Private columnHaifuRuikeiGaku6 As DataColumn
        
        ''' <summary>
        ''' Opens period 7: overall position 125, twin at 47. As in the other block, this is the
        ''' middle period.
        ''' </summary>
        Private columnKarikataHasseiGaku7 As DataColumn
        
        Private columnKashikataHasseiGaku7 As DataColumn
        
        Private columnHasseiGaku7 As DataColumn
        
        Private columnZandaka7 As DataColumn
        
        Private columnHaifuHasseiGaku7 As DataColumn
        
        Private columnHaifuRuikeiGaku7 As DataColumn
        
        ''' <summary>
        ''' Opens period 8: overall position 131, twin at 53.
        ''' </summary>
        Private columnKarikataHasseiGaku8 As DataColumn
        
        Private columnKashikataHasseiGaku8 As DataColumn
        
        Private columnHasseiGaku8 As DataColumn
        
        Private columnZandaka8 As DataColumn
        
        Private columnHaifuHasseiGaku8 As DataColumn
        
        Private columnHaifuRuikeiGaku8 As DataColumn
        
        ''' <summary>
        ''' Opens period 9: overall position 137, twin at 59.
        ''' </summary>
        Private columnKarikataHasseiGaku9 As DataColumn
        
        Private columnKashikataHasseiGaku9 As DataColumn
        
        Private columnHasseiGaku9 As DataColumn
        
        Private columnZandaka9 As DataColumn
        
        Private columnHaifuHasseiGaku9 As DataColumn
        
        Private columnHaifuRuikeiGaku9 As DataColumn
        
        ''' <summary>
        ''' Opens period 10: overall position 143. As with its twin, the name differs from
        ''' KarikataHasseiGaku1 only by the trailing 0, and whole-name lookup keeps the two apart.
        ''' </summary>
        Private columnKarikataHasseiGaku10 As DataColumn
        
        Private columnKashikataHasseiGaku10 As DataColumn
        
        Private columnHasseiGaku10 As DataColumn
        
        Private columnZandaka10 As DataColumn
        
        Private columnHaifuHasseiGaku10 As DataColumn
        
        Private columnHaifuRuikeiGaku10 As DataColumn
        
        ''' <summary>
        ''' Opens period 11: overall position 149, twin at 71.
        ''' </summary>
        Private columnKarikataHasseiGaku11 As DataColumn
        
        Private columnKashikataHasseiGaku11 As DataColumn
        
        Private columnHasseiGaku11 As DataColumn
        
        Private columnZandaka11 As DataColumn
        
        Private columnHaifuHasseiGaku11 As DataColumn
        
        Private columnHaifuRuikeiGaku11 As DataColumn
        
        ''' <summary>
        ''' Opens period 12: overall position 155, twin at 77.
        ''' </summary>
        Private columnKarikataHasseiGaku12 As DataColumn
        
        Private columnKashikataHasseiGaku12 As DataColumn
        
        Private columnHasseiGaku12 As DataColumn
        
        Private columnZandaka12 As DataColumn
        
        Private columnHaifuHasseiGaku12 As DataColumn
        
        Private columnHaifuRuikeiGaku12 As DataColumn
        
        ''' <summary>
        ''' Opens period 13: overall position 161, from 6 × 13 + 83. Adding 5 gives the last field,
        ''' at 166.
        ''' </summary>
        Private columnKarikataHasseiGaku13 As DataColumn
        
        Private columnKashikataHasseiGaku13 As DataColumn
        
        Private columnHasseiGaku13 As DataColumn
        
        Private columnZandaka13 As DataColumn
        
        ''' <summary>
        ''' Overall position 165, block position 77, paired with HaifuHasseiGaku13KessanNashi at 87.
        ''' </summary>
        Private columnHaifuHasseiGaku13 As DataColumn
        
        ''' <summary>
        ''' Last field of the unsuffixed block, the 78th. It matches HaifuRuikeiGaku13KessanNashi.
        ''' </summary>
        Private columnHaifuRuikeiGaku13 As DataColumn
        
        ''' <summary>
        ''' Lets For Each run directly over the table by handing back the row collection's
        ''' enumerator. The interface is the non-generic one, so each item comes out typed as
        ''' Object. Callers must cast it to DataRow or the typed row class.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Each call returns a new enumerator over the current rows, so nested or repeated
            ' loops over one table keep separate positions. An empty table gives a loop that runs
            ' zero times. Rows marked Deleted but not yet accepted are still in Rows, so the loop
            ' reaches them too, and reading their current values throws.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns a table with the same schema and no rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' This cast only succeeds because CreateInstance builds this class. If CreateInstance
            ' returned any other DataTable type, this CType would throw InvalidCastException.
            Dim cln As C_ZaiBumonGokeiZandakaShukeiDataTable = CType(MyBase.Clone,C_ZaiBumonGokeiZandakaShukeiDataTable)
            ' The base Clone copies the columns into the new table's own collection but does not
            ' set these fields. Rebinding here points the clone's fields at the clone's columns.
            ' Skip it and the clone's fields would not refer to its own schema.
            cln.InitVars
            ' The returned table carries the schema but none of the rows. Copy adds rows only
            ' after Clone returns, and by then the fields have already been rebound.
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable.Clone, and Copy through it, get their new table from this method. Returning
        ''' this class keeps clones and copies typed, which Clone above depends on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' Runs the parameterless constructor, so whatever that constructor sets up also
            ' happens for every clone and copy. The base class then adds the copied columns to
            ' this fresh instance.
            Return New C_ZaiBumonGokeiZandakaShukeiDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every column field to the column of the same name in this table's collection. Run
        ''' it whenever the table's columns belong to a new collection, as Clone does. Otherwise the
        ''' fields would not refer to the columns this table actually holds. It is Friend, so code
        ''' elsewhere in the assembly can rebind too. Each lookup is by name, so the order of the
        ''' statements does not matter. Every string must still match a name already in the
        ''' collection. The name indexer returns Nothing for a name it cannot find, so a renamed or
        ''' missing column raises no error here. Its field is just left as Nothing, and the problem
        ''' shows only where that field is used. There are 166 assignments, one per field: 10 + 2 ×
        ''' 13 × 6.
        ''' </summary>
        Friend Sub InitVars()
            ' Key and descriptive columns, 10 in all, bound before the amount blocks. Position in
            ' this list carries no meaning.
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            ' Every one of the 166 assignments follows one pattern: the field name is the lookup
            ' string with "column" in front. Keeping that pattern makes a mismatched pair easy to
            ' spot.
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
            Me.columnGokeiCode = MyBase.Columns("GokeiCode")
            Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
            ' GokeiHyojiName is the sixth key lookup. Like the others it leaves the field Nothing
            ' if the string does not match.
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnLevelKbn = MyBase.Columns("LevelKbn")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            ' Tenth key assignment. After it come 156 amount lookups, 78 per block, in the same
            ' order as the fields are declared.
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            ' KessanNashi block, bound period by period from 1 to 13 with six amounts each. For
            ' example, 13 periods × 6 = 78 assignments end with HaifuRuikeiGaku13KessanNashi. The
            ' strings must keep the period number before the suffix, as in "Zandaka3KessanNashi".
            Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = MyBase.Columns("HasseiGaku1KessanNashi")
            ' Assignment 14 overall. Its twin lookup, "Zandaka1", is assignment 92, 78 statements
            ' later.
            Me.columnZandaka1KessanNashi = MyBase.Columns("Zandaka1KessanNashi")
            Me.columnHaifuHasseiGaku1KessanNashi = MyBase.Columns("HaifuHasseiGaku1KessanNashi")
            Me.columnHaifuRuikeiGaku1KessanNashi = MyBase.Columns("HaifuRuikeiGaku1KessanNashi")
            ' Period 2 lookups, assignments 17 to 22. Each period of this block spans assignments
            ' 6 × n + 5 to 6 × n + 10.
            Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = MyBase.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = MyBase.Columns("Zandaka2KessanNashi")
            Me.columnHaifuHasseiGaku2KessanNashi = MyBase.Columns("HaifuHasseiGaku2KessanNashi")
            Me.columnHaifuRuikeiGaku2KessanNashi = MyBase.Columns("HaifuRuikeiGaku2KessanNashi")
            ' Period 3 lookups, assignments 23 to 28.
            Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = MyBase.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = MyBase.Columns("Zandaka3KessanNashi")
            Me.columnHaifuHasseiGaku3KessanNashi = MyBase.Columns("HaifuHasseiGaku3KessanNashi")
            Me.columnHaifuRuikeiGaku3KessanNashi = MyBase.Columns("HaifuRuikeiGaku3KessanNashi")
            ' Period 4 lookups, assignments 29 to 34.
            Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = MyBase.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = MyBase.Columns("Zandaka4KessanNashi")
            Me.columnHaifuHasseiGaku4KessanNashi = MyBase.Columns("HaifuHasseiGaku4KessanNashi")
            Me.columnHaifuRuikeiGaku4KessanNashi = MyBase.Columns("HaifuRuikeiGaku4KessanNashi")
            ' Period 5 lookups, assignments 35 to 40.
            Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = MyBase.Columns("HasseiGaku5KessanNashi")
            Me.columnZandaka5KessanNashi = MyBase.Columns("Zandaka5KessanNashi")
            Me.columnHaifuHasseiGaku5KessanNashi = MyBase.Columns("HaifuHasseiGaku5KessanNashi")
            Me.columnHaifuRuikeiGaku5KessanNashi = MyBase.Columns("HaifuRuikeiGaku5KessanNashi")
            ' Period 6 lookups, assignments 41 to 46.
            Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = MyBase.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = MyBase.Columns("Zandaka6KessanNashi")
            Me.columnHaifuHasseiGaku6KessanNashi = MyBase.Columns("HaifuHasseiGaku6KessanNashi")
            Me.columnHaifuRuikeiGaku6KessanNashi = MyBase.Columns("HaifuRuikeiGaku6KessanNashi")
            ' Period 7 lookups, assignments 47 to 52, the middle period.
            Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = MyBase.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = MyBase.Columns("Zandaka7KessanNashi")
            Me.columnHaifuHasseiGaku7KessanNashi = MyBase.Columns("HaifuHasseiGaku7KessanNashi")
            Me.columnHaifuRuikeiGaku7KessanNashi = MyBase.Columns("HaifuRuikeiGaku7KessanNashi")
            ' Period 8 lookups, assignments 53 to 58.
            Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = MyBase.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = MyBase.Columns("Zandaka8KessanNashi")
            Me.columnHaifuHasseiGaku8KessanNashi = MyBase.Columns("HaifuHasseiGaku8KessanNashi")
            Me.columnHaifuRuikeiGaku8KessanNashi = MyBase.Columns("HaifuRuikeiGaku8KessanNashi")
            ' Period 9 lookups, assignments 59 to 64.
            Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = MyBase.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = MyBase.Columns("Zandaka9KessanNashi")
            Me.columnHaifuHasseiGaku9KessanNashi = MyBase.Columns("HaifuHasseiGaku9KessanNashi")
            Me.columnHaifuRuikeiGaku9KessanNashi = MyBase.Columns("HaifuRuikeiGaku9KessanNashi")
            ' Period 10 lookups, assignments 65 to 70. These strings contain "10", so a typo that
            ' drops the 0 would bind this field to the period 1 column instead of leaving it
            ' Nothing.
            Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = MyBase.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = MyBase.Columns("Zandaka10KessanNashi")
            Me.columnHaifuHasseiGaku10KessanNashi = MyBase.Columns("HaifuHasseiGaku10KessanNashi")
            Me.columnHaifuRuikeiGaku10KessanNashi = MyBase.Columns("HaifuRuikeiGaku10KessanNashi")
            ' Period 11 lookups, assignments 71 to 76.
            Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = MyBase.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = MyBase.Columns("Zandaka11KessanNashi")
            Me.columnHaifuHasseiGaku11KessanNashi = MyBase.Columns("HaifuHasseiGaku11KessanNashi")
            Me.columnHaifuRuikeiGaku11KessanNashi = MyBase.Columns("HaifuRuikeiGaku11KessanNashi")
            ' Period 12 lookups, assignments 77 to 82.
            Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = MyBase.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = MyBase.Columns("Zandaka12KessanNashi")
            Me.columnHaifuHasseiGaku12KessanNashi = MyBase.Columns("HaifuHasseiGaku12KessanNashi")
            Me.columnHaifuRuikeiGaku12KessanNashi = MyBase.Columns("HaifuRuikeiGaku12KessanNashi")
            ' Period 13 lookups, assignments 83 to 88.
            Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = MyBase.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = MyBase.Columns("Zandaka13KessanNashi")
            Me.columnHaifuHasseiGaku13KessanNashi = MyBase.Columns("HaifuHasseiGaku13KessanNashi")
            ' Assignment 88 closes the KessanNashi block, after 10 key lookups plus 78 amount
            ' lookups.
            Me.columnHaifuRuikeiGaku13KessanNashi = MyBase.Columns("HaifuRuikeiGaku13KessanNashi")
            ' Unsuffixed block, bound in the same six-per-period order as the KessanNashi block
            ' above. These strings differ from their twins only by lacking the suffix. A change to
            ' one name usually needs the matching change in the other block and in the field list.
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            ' Assignment 90. Periods of the unsuffixed block span assignments 6 × n + 83 to 6 × n
            ' + 88, so period 1 covers 89 to 94.
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
            Me.columnZandaka1 = MyBase.Columns("Zandaka1")
            Me.columnHaifuHasseiGaku1 = MyBase.Columns("HaifuHasseiGaku1")
            Me.columnHaifuRuikeiGaku1 = MyBase.Columns("HaifuRuikeiGaku1")
            ' Period 2 lookups, assignments 95 to 100.
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
            Me.columnZandaka2 = MyBase.Columns("Zandaka2")
            Me.columnHaifuHasseiGaku2 = MyBase.Columns("HaifuHasseiGaku2")
            Me.columnHaifuRuikeiGaku2 = MyBase.Columns("HaifuRuikeiGaku2")
            ' Period 3 lookups, assignments 101 to 106.
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
            Me.columnZandaka3 = MyBase.Columns("Zandaka3")
            Me.columnHaifuHasseiGaku3 = MyBase.Columns("HaifuHasseiGaku3")
            Me.columnHaifuRuikeiGaku3 = MyBase.Columns("HaifuRuikeiGaku3")
            ' Period 4 lookups, assignments 107 to 112.
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
            Me.columnZandaka4 = MyBase.Columns("Zandaka4")
            Me.columnHaifuHasseiGaku4 = MyBase.Columns("HaifuHasseiGaku4")
            Me.columnHaifuRuikeiGaku4 = MyBase.Columns("HaifuRuikeiGaku4")
            ' Period 5 lookups, assignments 113 to 118.
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
            Me.columnZandaka5 = MyBase.Columns("Zandaka5")
            Me.columnHaifuHasseiGaku5 = MyBase.Columns("HaifuHasseiGaku5")
            Me.columnHaifuRuikeiGaku5 = MyBase.Columns("HaifuRuikeiGaku5")
            ' Period 6 lookups, assignments 119 to 124.
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
            Me.columnZandaka6 = MyBase.Columns("Zandaka6")
            Me.columnHaifuHasseiGaku6 = MyBase.Columns("HaifuHasseiGaku6")
            Me.columnHaifuRuikeiGaku6 = MyBase.Columns("HaifuRuikeiGaku6")
            ' Period 7 lookups, assignments 125 to 130.
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
            Me.columnZandaka7 = MyBase.Columns("Zandaka7")
            Me.columnHaifuHasseiGaku7 = MyBase.Columns("HaifuHasseiGaku7")
            Me.columnHaifuRuikeiGaku7 = MyBase.Columns("HaifuRuikeiGaku7")
            ' Period 8 lookups, assignments 131 to 136.
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
            Me.columnZandaka8 = MyBase.Columns("Zandaka8")
            Me.columnHaifuHasseiGaku8 = MyBase.Columns("HaifuHasseiGaku8")
            Me.columnHaifuRuikeiGaku8 = MyBase.Columns("HaifuRuikeiGaku8")
            ' Period 9 lookups, assignments 137 to 142.
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
            Me.columnZandaka9 = MyBase.Columns("Zandaka9")
            Me.columnHaifuHasseiGaku9 = MyBase.Columns("HaifuHasseiGaku9")
            Me.columnHaifuRuikeiGaku9 = MyBase.Columns("HaifuRuikeiGaku9")
            ' Period 10 lookups, assignments 143 to 148. As in the other block, dropping the 0
            ' would bind the period 1 column rather than fail.
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
            Me.columnZandaka10 = MyBase.Columns("Zandaka10")
            Me.columnHaifuHasseiGaku10 = MyBase.Columns("HaifuHasseiGaku10")
            Me.columnHaifuRuikeiGaku10 = MyBase.Columns("HaifuRuikeiGaku10")
            ' Period 11 lookups, assignments 149 to 154.
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
            Me.columnZandaka11 = MyBase.Columns("Zandaka11")
            Me.columnHaifuHasseiGaku11 = MyBase.Columns("HaifuHasseiGaku11")
            Me.columnHaifuRuikeiGaku11 = MyBase.Columns("HaifuRuikeiGaku11")
            ' Period 12 lookups, assignments 155 to 160.
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
            Me.columnZandaka12 = MyBase.Columns("Zandaka12")
            Me.columnHaifuHasseiGaku12 = MyBase.Columns("HaifuHasseiGaku12")
            Me.columnHaifuRuikeiGaku12 = MyBase.Columns("HaifuRuikeiGaku12")
            ' Period 13 lookups, assignments 161 to 166.
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
            Me.columnHaifuHasseiGaku13 = MyBase.Columns("HaifuHasseiGaku13")
            ' Assignment 166, the last, so each field has had exactly one lookup. A column added
            ' to the table is reachable through a field only once it has both a declaration above
            ' and a line in this method.
            Me.columnHaifuRuikeiGaku13 = MyBase.Columns("HaifuRuikeiGaku13")
        End Sub
        
    End Class
    
End Class
