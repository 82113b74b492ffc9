' Holds a typed data set with one typed table, C_ZaiProjectYosoZandakaDataTable, whose rows carry
' ten identifying columns followed by 87 Decimal amount columns. Each column is reached through a
' private DataColumn field that InitVars fills by looking up the column's name in the table's
' Columns collection. Rows go in through AddC_ZaiProjectYosoZandakaRow, which assigns all 97
' values by position, and come out through FindByBumonNaibuIDTsukisu, a lookup on the
' (BumonNaibuID, Tsukisu) key pair, or through plain enumeration of Rows. Clone relies on
' CreateInstance to build the same typed table and then calls InitVars, so the clone's column
' fields refer to its own columns.
Partial Public Class CZaiProjectYosoZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiProjectYosoZandakaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column object that InitVars sets from the column named BumonNaibuID. This value
        ''' is the first key part FindByBumonNaibuIDTsukisu searches on, and the first value
        ''' AddC_ZaiProjectYosoZandakaRow places in ItemArray.
        ''' </summary>
        Private columnBumonNaibuID As Global.System.Data.DataColumn

        Private columnBumonCode As Global.System.Data.DataColumn

        Private columnBumonName As Global.System.Data.DataColumn

        Private columnParentBumonNaibuID As Global.System.Data.DataColumn

        Private columnParentBumonCode As Global.System.Data.DataColumn

        Private columnParentBumonName As Global.System.Data.DataColumn

        Private columnParentBumonSortKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Cached Tsukisu column, the second key part FindByBumonNaibuIDTsukisu passes to
        ''' Rows.Find, and the eighth value in the row's item array.
        ''' </summary>
        Private columnTsukisu As Global.System.Data.DataColumn

        Private columnKanseiTsukisu As Global.System.Data.DataColumn

        Private columnKanseiKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' The MiseiKojiUkeireKin group has only three amount columns (ZengetsuZandaka, HasseiGaku,
        ''' Zandaka). It has none of the Haifu or JikkoYosangaku columns that each later group
        ''' carries, so its values take positions 11 to 13 of the item array.
        ''' </summary>
        Private columnMiseiKojiUkeireKinZengetsuZandaka As Global.System.Data.DataColumn

        Private columnMiseiKojiUkeireKinHasseiGaku As Global.System.Data.DataColumn

        Private columnMiseiKojiUkeireKinZandaka As Global.System.Data.DataColumn

        ''' <summary>
        ''' From here on, every amount group has the same seven columns in the same order:
        ''' ZengetsuZandaka, HasseiGaku, Zandaka, HaifuZengetsuZandaka, HaifuHasseiGaku,
        ''' HaifuZandaka, JikkoYosangaku. There are twelve such groups (Zairyohi, Romuhi, Gaichuhi,
        ''' Keihi, then Keihi1 to Keihi8), giving 84 columns after the first 13.
        ''' </summary>
        Private columnZairyohiZengetsuZandaka As Global.System.Data.DataColumn

        Private columnZairyohiHasseiGaku As Global.System.Data.DataColumn

        Private columnZairyohiZandaka As Global.System.Data.DataColumn

        Private columnZairyohiHaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnZairyohiHaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnZairyohiHaifuZandaka As Global.System.Data.DataColumn

        Private columnZairyohiJikkoYosangaku As Global.System.Data.DataColumn

        Private columnRomuhiZengetsuZandaka As Global.System.Data.DataColumn

        Private columnRomuhiHasseiGaku As Global.System.Data.DataColumn

        Private columnRomuhiZandaka As Global.System.Data.DataColumn

        Private columnRomuhiHaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnRomuhiHaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnRomuhiHaifuZandaka As Global.System.Data.DataColumn

        Private columnRomuhiJikkoYosangaku As Global.System.Data.DataColumn

        Private columnGaichuhiZengetsuZandaka As Global.System.Data.DataColumn

        Private columnGaichuhiHasseiGaku As Global.System.Data.DataColumn

        Private columnGaichuhiZandaka As Global.System.Data.DataColumn

        Private columnGaichuhiHaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnGaichuhiHaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnGaichuhiHaifuZandaka As Global.System.Data.DataColumn

        Private columnGaichuhiJikkoYosangaku As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Keihi group takes item-array positions 35 to 41, which places it before the numbered
        ''' groups Keihi1 to Keihi8 that follow.
        ''' </summary>
        Private columnKeihiZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihiHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihiZandaka As Global.System.Data.DataColumn

        Private columnKeihiHaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihiHaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihiHaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihiJikkoYosangaku As Global.System.Data.DataColumn

        ''' <summary>
        ''' Numbered groups Keihi1 through Keihi8 repeat the seven-column shape of Keihi. Keihi1
        ''' starts at item-array position 42, and each later group starts seven positions further
        ''' on, e.g. Keihi3 starts at 42 + 2 × 7 = 56.
        ''' </summary>
        Private columnKeihi1ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi1HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi1Zandaka As Global.System.Data.DataColumn

        Private columnKeihi1HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi1HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi1HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi1JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi2ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi2HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi2Zandaka As Global.System.Data.DataColumn

        Private columnKeihi2HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi2HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi2HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi2JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi3ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi3HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi3Zandaka As Global.System.Data.DataColumn

        Private columnKeihi3HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi3HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi3HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi3JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi4ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi4HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi4Zandaka As Global.System.Data.DataColumn

        Private columnKeihi4HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi4HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi4HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi4JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi5ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi5HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi5Zandaka As Global.System.Data.DataColumn

        Private columnKeihi5HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi5HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi5HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi5JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi6ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi6HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi6Zandaka As Global.System.Data.DataColumn

        Private columnKeihi6HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi6HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi6HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi6JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi7ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi7HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi7Zandaka As Global.System.Data.DataColumn

        Private columnKeihi7HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi7HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi7HaifuZandaka As Global.System.Data.DataColumn

        Private columnKeihi7JikkoYosangaku As Global.System.Data.DataColumn

        Private columnKeihi8ZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi8HasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi8Zandaka As Global.System.Data.DataColumn

        Private columnKeihi8HaifuZengetsuZandaka As Global.System.Data.DataColumn

        Private columnKeihi8HaifuHasseiGaku As Global.System.Data.DataColumn

        Private columnKeihi8HaifuZandaka As Global.System.Data.DataColumn

        ''' <summary>
        ''' Last of the 97 cached columns. Keihi8 starts at 42 + 7 × 7 = 91, so Keihi8JikkoYosangaku
        ''' sits at position 97 of the item array.
        ''' </summary>
        Private columnKeihi8JikkoYosangaku As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The 97 parameters are listed in exactly
        ''' the order of the fields above: ten identifying values, then the three MiseiKojiUkeireKin
        ''' amounts, then twelve groups of seven amounts. Since every parameter is a value type or
        ''' String, the only column that can receive Nothing through this method is one of the
        ''' String ones.
        ''' </summary>
        Public Function AddC_ZaiProjectYosoZandakaRow(ByVal BumonNaibuID As Integer, ByVal BumonCode As String, ByVal BumonName As String, ByVal ParentBumonNaibuID As Integer, ByVal ParentBumonCode As String, ByVal ParentBumonName As String, ByVal ParentBumonSortKbn As String, ByVal Tsukisu As Integer, ByVal KanseiTsukisu As Integer, ByVal KanseiKbn As Integer, ByVal MiseiKojiUkeireKinZengetsuZandaka As Decimal, ByVal MiseiKojiUkeireKinHasseiGaku As Decimal, ByVal MiseiKojiUkeireKinZandaka As Decimal, ByVal ZairyohiZengetsuZandaka As Decimal, ByVal ZairyohiHasseiGaku As Decimal, ByVal ZairyohiZandaka As Decimal, ByVal ZairyohiHaifuZengetsuZandaka As Decimal, ByVal ZairyohiHaifuHasseiGaku As Decimal, ByVal ZairyohiHaifuZandaka As Decimal, ByVal ZairyohiJikkoYosangaku As Decimal, ByVal RomuhiZengetsuZandaka As Decimal, ByVal RomuhiHasseiGaku As Decimal, ByVal RomuhiZandaka As Decimal, ByVal RomuhiHaifuZengetsuZandaka As Decimal, ByVal RomuhiHaifuHasseiGaku As Decimal, ByVal RomuhiHaifuZandaka As Decimal, ByVal RomuhiJikkoYosangaku As Decimal, ByVal GaichuhiZengetsuZandaka As Decimal, ByVal GaichuhiHasseiGaku As Decimal, ByVal GaichuhiZandaka As Decimal, ByVal GaichuhiHaifuZengetsuZandaka As Decimal, ByVal GaichuhiHaifuHasseiGaku As Decimal, ByVal GaichuhiHaifuZandaka As Decimal, ByVal GaichuhiJikkoYosangaku As Decimal, ByVal KeihiZengetsuZandaka As Decimal, ByVal KeihiHasseiGaku As Decimal, ByVal KeihiZandaka As Decimal, ByVal KeihiHaifuZengetsuZandaka As Decimal, ByVal KeihiHaifuHasseiGaku As Decimal, ByVal KeihiHaifuZandaka As Decimal, ByVal KeihiJikkoYosangaku As Decimal, ByVal Keihi1ZengetsuZandaka As Decimal, ByVal Keihi1HasseiGaku As Decimal, ByVal Keihi1Zandaka As Decimal, ByVal Keihi1HaifuZengetsuZandaka As Decimal, ByVal Keihi1HaifuHasseiGaku As Decimal, ByVal Keihi1HaifuZandaka As Decimal, ByVal Keihi1JikkoYosangaku As Decimal, ByVal Keihi2ZengetsuZandaka As Decimal, ByVal Keihi2HasseiGaku As Decimal, ByVal Keihi2Zandaka As Decimal, ByVal Keihi2HaifuZengetsuZandaka As Decimal, ByVal Keihi2HaifuHasseiGaku As Decimal, ByVal Keihi2HaifuZandaka As Decimal, ByVal Keihi2JikkoYosangaku As Decimal, ByVal Keihi3ZengetsuZandaka As Decimal, ByVal Keihi3HasseiGaku As Decimal, ByVal Keihi3Zandaka As Decimal, ByVal Keihi3HaifuZengetsuZandaka As Decimal, ByVal Keihi3HaifuHasseiGaku As Decimal, ByVal Keihi3HaifuZandaka As Decimal, ByVal Keihi3JikkoYosangaku As Decimal, ByVal Keihi4ZengetsuZandaka As Decimal, ByVal Keihi4HasseiGaku As Decimal, ByVal Keihi4Zandaka As Decimal, ByVal Keihi4HaifuZengetsuZandaka As Decimal, ByVal Keihi4HaifuHasseiGaku As Decimal, ByVal Keihi4HaifuZandaka As Decimal, ByVal Keihi4JikkoYosangaku As Decimal, ByVal Keihi5ZengetsuZandaka As Decimal, ByVal Keihi5HasseiGaku As Decimal, ByVal Keihi5Zandaka As Decimal, ByVal Keihi5HaifuZengetsuZandaka As Decimal, ByVal Keihi5HaifuHasseiGaku As Decimal, ByVal Keihi5HaifuZandaka As Decimal, ByVal Keihi5JikkoYosangaku As Decimal, ByVal Keihi6ZengetsuZandaka As Decimal, ByVal Keihi6HasseiGaku As Decimal, ByVal Keihi6Zandaka As Decimal, ByVal Keihi6HaifuZengetsuZandaka As Decimal, ByVal Keihi6HaifuHasseiGaku As Decimal, ByVal Keihi6HaifuZandaka As Decimal, ByVal Keihi6JikkoYosangaku As Decimal, ByVal Keihi7ZengetsuZandaka As Decimal, ByVal Keihi7HasseiGaku As Decimal, ByVal Keihi7Zandaka As Decimal, ByVal Keihi7HaifuZengetsuZandaka As Decimal, ByVal Keihi7HaifuHasseiGaku As Decimal, ByVal Keihi7HaifuZandaka As Decimal, ByVal Keihi7JikkoYosangaku As Decimal, ByVal Keihi8ZengetsuZandaka As Decimal, ByVal Keihi8HasseiGaku As Decimal, ByVal Keihi8Zandaka As Decimal, ByVal Keihi8HaifuZengetsuZandaka As Decimal, ByVal Keihi8HaifuHasseiGaku As Decimal, ByVal Keihi8HaifuZandaka As Decimal, ByVal Keihi8JikkoYosangaku As Decimal) As C_ZaiProjectYosoZandakaRow
            ' NewRow returns a detached row built on this table's schema. The CType succeeds only
            ' if the table's row factory produces C_ZaiProjectYosoZandakaRow instances; any other
            ' row type raises InvalidCastException here, before any value is written.
            Dim rowC_ZaiProjectYosoZandakaRow As C_ZaiProjectYosoZandakaRow = CType(Me.NewRow, C_ZaiProjectYosoZandakaRow)
            ' ItemArray maps values to columns by index, not by name. If a column is added,
            ' removed or reordered in the table schema, this array must be reordered the same way.
            ' Otherwise amounts land silently in the wrong columns, or a conversion fails when a
            ' String meets a numeric column.
            Dim columnValuesArray() As Object = New Object() {BumonNaibuID, BumonCode, BumonName, ParentBumonNaibuID, ParentBumonCode, ParentBumonName, ParentBumonSortKbn, Tsukisu, KanseiTsukisu, KanseiKbn, MiseiKojiUkeireKinZengetsuZandaka, MiseiKojiUkeireKinHasseiGaku, MiseiKojiUkeireKinZandaka, ZairyohiZengetsuZandaka, ZairyohiHasseiGaku, ZairyohiZandaka, ZairyohiHaifuZengetsuZandaka, ZairyohiHaifuHasseiGaku, ZairyohiHaifuZandaka, ZairyohiJikkoYosangaku, RomuhiZengetsuZandaka, RomuhiHasseiGaku, RomuhiZandaka, RomuhiHaifuZengetsuZandaka, RomuhiHaifuHasseiGaku, RomuhiHaifuZandaka, RomuhiJikkoYosangaku, GaichuhiZengetsuZandaka, GaichuhiHasseiGaku, GaichuhiZandaka, GaichuhiHaifuZengetsuZandaka, GaichuhiHaifuHasseiGaku, GaichuhiHaifuZandaka, GaichuhiJikkoYosangaku, KeihiZengetsuZandaka, KeihiHasseiGaku, KeihiZandaka, KeihiHaifuZengetsuZandaka, KeihiHaifuHasseiGaku, KeihiHaifuZandaka, KeihiJikkoYosangaku, Keihi1ZengetsuZandaka, Keihi1HasseiGaku, Keihi1Zandaka, Keihi1HaifuZengetsuZandaka, Keihi1HaifuHasseiGaku, Keihi1HaifuZandaka, Keihi1JikkoYosangaku, Keihi2ZengetsuZandaka, Keihi2HasseiGaku, Keihi2Zandaka, Keihi2HaifuZengetsuZandaka, Keihi2HaifuHasseiGaku, Keihi2HaifuZandaka, Keihi2JikkoYosangaku, Keihi3ZengetsuZandaka, Keihi3HasseiGaku, Keihi3Zandaka, Keihi3HaifuZengetsuZandaka, Keihi3HaifuHasseiGaku, Keihi3HaifuZandaka, Keihi3JikkoYosangaku, Keihi4ZengetsuZandaka, Keihi4HasseiGaku, Keihi4Zandaka, Keihi4HaifuZengetsuZandaka, Keihi4HaifuHasseiGaku, Keihi4HaifuZandaka, Keihi4JikkoYosangaku, Keihi5ZengetsuZandaka, Keihi5HasseiGaku, Keihi5Zandaka, Keihi5HaifuZengetsuZandaka, Keihi5HaifuHasseiGaku, Keihi5HaifuZandaka, Keihi5JikkoYosangaku, Keihi6ZengetsuZandaka, Keihi6HasseiGaku, Keihi6Zandaka, Keihi6HaifuZengetsuZandaka, Keihi6HaifuHasseiGaku, Keihi6HaifuZandaka, Keihi6JikkoYosangaku, Keihi7ZengetsuZandaka, Keihi7HasseiGaku, Keihi7Zandaka, Keihi7HaifuZengetsuZandaka, Keihi7HaifuHasseiGaku, Keihi7HaifuZandaka, Keihi7JikkoYosangaku, Keihi8ZengetsuZandaka, Keihi8HasseiGaku, Keihi8Zandaka, Keihi8HaifuZengetsuZandaka, Keihi8HaifuHasseiGaku, Keihi8HaifuZandaka, Keihi8JikkoYosangaku}
            ' Setting ItemArray converts each value to its column's DataType. It throws
            ' ArgumentException if the array is longer than the column count or if a value cannot
            ' be converted. The row stays detached until the next line, so no constraint is
            ' checked yet.
            rowC_ZaiProjectYosoZandakaRow.ItemArray = columnValuesArray
            ' Adding the row is what triggers constraint checks. If the table has a unique key on
            ' BumonNaibuID and Tsukisu, a second row with the same pair throws ConstraintException
            ' and the table is left unchanged. On success the row's state becomes Added.
            Me.Rows.Add(rowC_ZaiProjectYosoZandakaRow)
            ' Returns the same instance that is now in Rows, so the caller can change further
            ' fields, and those edits show up in the table directly.
            Return rowC_ZaiProjectYosoZandakaRow
        End Function

        ''' <summary>
        ''' Looks up one row by the key pair through the table's primary-key index. For example,
        ''' FindByBumonNaibuIDTsukisu(5, 3) builds {5, 3} and returns the row whose BumonNaibuID is
        ''' 5 and whose Tsukisu is 3, or Nothing if no row matches.
        ''' </summary>
        Public Function FindByBumonNaibuIDTsukisu(ByVal BumonNaibuID As Integer, ByVal Tsukisu As Integer) As C_ZaiProjectYosoZandakaRow
            ' Rows.Find compares the array elements positionally against the primary key columns.
            ' The table's primary key must therefore be exactly these two columns in this order;
            ' if no primary key is set, Find throws MissingPrimaryKeyException. CType of Nothing
            ' yields Nothing, so a miss does not throw.
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, Tsukisu}), C_ZaiProjectYosoZandakaRow)
        End Function

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come from the Rows collection in its
        ''' current order, and are typed only as Object, so callers cast each item to
        ''' C_ZaiProjectYosoZandakaRow to reach its columns.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.Clone copies the structure (columns, constraints and key) but not the rows. It
        ''' creates the new object through CreateInstance, which makes the cast on the next line
        ''' safe.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds fresh column objects, so the field values copied or left over
            ' from construction would not point at the clone's own columns.
            Dim cln As C_ZaiProjectYosoZandakaDataTable = CType(MyBase.Clone, C_ZaiProjectYosoZandakaDataTable)
            ' InitVars rebinds every cached field by name to the clone's columns. Without this
            ' call, code in the clone that uses the fields would read or search through another
            ' table's columns, or through Nothing.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Called by DataTable's own Clone and Copy logic whenever it needs a new empty table of
        ''' the same kind. Returning the typed class here is what keeps clones and copies typed
        ''' instead of plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiProjectYosoZandakaDataTable
        End Function

        ''' <summary>
        ''' Refreshes all 97 cached column fields from the Columns collection. It must run after the
        ''' columns exist, and again whenever the table's column objects are replaced, as Clone
        ''' does. Lookup is by column name, so the names here must match the schema exactly.
        ''' </summary>
        Friend Sub InitVars()
            ' The string indexer of DataColumnCollection returns Nothing, not an error, when no
            ' column has that name. A renamed or missing column therefore leaves its field as
            ' Nothing, and the failure only shows up later where that field is used.
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnParentBumonNaibuID = MyBase.Columns("ParentBumonNaibuID")
            Me.columnParentBumonCode = MyBase.Columns("ParentBumonCode")
            Me.columnParentBumonName = MyBase.Columns("ParentBumonName")
            Me.columnParentBumonSortKbn = MyBase.Columns("ParentBumonSortKbn")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnKanseiTsukisu = MyBase.Columns("KanseiTsukisu")
            Me.columnKanseiKbn = MyBase.Columns("KanseiKbn")
            ' The three MiseiKojiUkeireKin lookups come before the twelve seven-column groups,
            ' matching the order the fields are declared in and the order
            ' AddC_ZaiProjectYosoZandakaRow fills the item array.
            Me.columnMiseiKojiUkeireKinZengetsuZandaka = MyBase.Columns("MiseiKojiUkeireKinZengetsuZandaka")
            Me.columnMiseiKojiUkeireKinHasseiGaku = MyBase.Columns("MiseiKojiUkeireKinHasseiGaku")
            Me.columnMiseiKojiUkeireKinZandaka = MyBase.Columns("MiseiKojiUkeireKinZandaka")
            Me.columnZairyohiZengetsuZandaka = MyBase.Columns("ZairyohiZengetsuZandaka")
            Me.columnZairyohiHasseiGaku = MyBase.Columns("ZairyohiHasseiGaku")
            Me.columnZairyohiZandaka = MyBase.Columns("ZairyohiZandaka")
            Me.columnZairyohiHaifuZengetsuZandaka = MyBase.Columns("ZairyohiHaifuZengetsuZandaka")
            Me.columnZairyohiHaifuHasseiGaku = MyBase.Columns("ZairyohiHaifuHasseiGaku")
            Me.columnZairyohiHaifuZandaka = MyBase.Columns("ZairyohiHaifuZandaka")
            Me.columnZairyohiJikkoYosangaku = MyBase.Columns("ZairyohiJikkoYosangaku")
            Me.columnRomuhiZengetsuZandaka = MyBase.Columns("RomuhiZengetsuZandaka")
            Me.columnRomuhiHasseiGaku = MyBase.Columns("RomuhiHasseiGaku")
            Me.columnRomuhiZandaka = MyBase.Columns("RomuhiZandaka")
            Me.columnRomuhiHaifuZengetsuZandaka = MyBase.Columns("RomuhiHaifuZengetsuZandaka")
            Me.columnRomuhiHaifuHasseiGaku = MyBase.Columns("RomuhiHaifuHasseiGaku")
            Me.columnRomuhiHaifuZandaka = MyBase.Columns("RomuhiHaifuZandaka")
            Me.columnRomuhiJikkoYosangaku = MyBase.Columns("RomuhiJikkoYosangaku")
            Me.columnGaichuhiZengetsuZandaka = MyBase.Columns("GaichuhiZengetsuZandaka")
            Me.columnGaichuhiHasseiGaku = MyBase.Columns("GaichuhiHasseiGaku")
            Me.columnGaichuhiZandaka = MyBase.Columns("GaichuhiZandaka")
            Me.columnGaichuhiHaifuZengetsuZandaka = MyBase.Columns("GaichuhiHaifuZengetsuZandaka")
            Me.columnGaichuhiHaifuHasseiGaku = MyBase.Columns("GaichuhiHaifuHasseiGaku")
            Me.columnGaichuhiHaifuZandaka = MyBase.Columns("GaichuhiHaifuZandaka")
            Me.columnGaichuhiJikkoYosangaku = MyBase.Columns("GaichuhiJikkoYosangaku")
            Me.columnKeihiZengetsuZandaka = MyBase.Columns("KeihiZengetsuZandaka")
            Me.columnKeihiHasseiGaku = MyBase.Columns("KeihiHasseiGaku")
            Me.columnKeihiZandaka = MyBase.Columns("KeihiZandaka")
            Me.columnKeihiHaifuZengetsuZandaka = MyBase.Columns("KeihiHaifuZengetsuZandaka")
            Me.columnKeihiHaifuHasseiGaku = MyBase.Columns("KeihiHaifuHasseiGaku")
            Me.columnKeihiHaifuZandaka = MyBase.Columns("KeihiHaifuZandaka")
            Me.columnKeihiJikkoYosangaku = MyBase.Columns("KeihiJikkoYosangaku")
            ' The numbered Keihi1 to Keihi8 groups are bound the same way as Keihi, seven names
            ' per group in the fixed column order.
            Me.columnKeihi1ZengetsuZandaka = MyBase.Columns("Keihi1ZengetsuZandaka")
            Me.columnKeihi1HasseiGaku = MyBase.Columns("Keihi1HasseiGaku")
            Me.columnKeihi1Zandaka = MyBase.Columns("Keihi1Zandaka")
            Me.columnKeihi1HaifuZengetsuZandaka = MyBase.Columns("Keihi1HaifuZengetsuZandaka")
            Me.columnKeihi1HaifuHasseiGaku = MyBase.Columns("Keihi1HaifuHasseiGaku")
            Me.columnKeihi1HaifuZandaka = MyBase.Columns("Keihi1HaifuZandaka")
            Me.columnKeihi1JikkoYosangaku = MyBase.Columns("Keihi1JikkoYosangaku")
            Me.columnKeihi2ZengetsuZandaka = MyBase.Columns("Keihi2ZengetsuZandaka")
            Me.columnKeihi2HasseiGaku = MyBase.Columns("Keihi2HasseiGaku")
            Me.columnKeihi2Zandaka = MyBase.Columns("Keihi2Zandaka")
            Me.columnKeihi2HaifuZengetsuZandaka = MyBase.Columns("Keihi2HaifuZengetsuZandaka")
            Me.columnKeihi2HaifuHasseiGaku = MyBase.Columns("Keihi2HaifuHasseiGaku")
            Me.columnKeihi2HaifuZandaka = MyBase.Columns("Keihi2HaifuZandaka")
            Me.columnKeihi2JikkoYosangaku = MyBase.Columns("Keihi2JikkoYosangaku")
            Me.columnKeihi3ZengetsuZandaka = MyBase.Columns("Keihi3ZengetsuZandaka")
            Me.columnKeihi3HasseiGaku = MyBase.Columns("Keihi3HasseiGaku")
            Me.columnKeihi3Zandaka = MyBase.Columns("Keihi3Zandaka")
            Me.columnKeihi3HaifuZengetsuZandaka = MyBase.Columns("Keihi3HaifuZengetsuZandaka")
            Me.columnKeihi3HaifuHasseiGaku = MyBase.Columns("Keihi3HaifuHasseiGaku")
            Me.columnKeihi3HaifuZandaka = MyBase.Columns("Keihi3HaifuZandaka")
            Me.columnKeihi3JikkoYosangaku = MyBase.Columns("Keihi3JikkoYosangaku")
            Me.columnKeihi4ZengetsuZandaka = MyBase.Columns("Keihi4ZengetsuZandaka")
            Me.columnKeihi4HasseiGaku = MyBase.Columns("Keihi4HasseiGaku")
            Me.columnKeihi4Zandaka = MyBase.Columns("Keihi4Zandaka")
            Me.columnKeihi4HaifuZengetsuZandaka = MyBase.Columns("Keihi4HaifuZengetsuZandaka")
            Me.columnKeihi4HaifuHasseiGaku = MyBase.Columns("Keihi4HaifuHasseiGaku")
            Me.columnKeihi4HaifuZandaka = MyBase.Columns("Keihi4HaifuZandaka")
            Me.columnKeihi4JikkoYosangaku = MyBase.Columns("Keihi4JikkoYosangaku")
            Me.columnKeihi5ZengetsuZandaka = MyBase.Columns("Keihi5ZengetsuZandaka")
            Me.columnKeihi5HasseiGaku = MyBase.Columns("Keihi5HasseiGaku")
            Me.columnKeihi5Zandaka = MyBase.Columns("Keihi5Zandaka")
            Me.columnKeihi5HaifuZengetsuZandaka = MyBase.Columns("Keihi5HaifuZengetsuZandaka")
            Me.columnKeihi5HaifuHasseiGaku = MyBase.Columns("Keihi5HaifuHasseiGaku")
            Me.columnKeihi5HaifuZandaka = MyBase.Columns("Keihi5HaifuZandaka")
            Me.columnKeihi5JikkoYosangaku = MyBase.Columns("Keihi5JikkoYosangaku")
            Me.columnKeihi6ZengetsuZandaka = MyBase.Columns("Keihi6ZengetsuZandaka")
            Me.columnKeihi6HasseiGaku = MyBase.Columns("Keihi6HasseiGaku")
            Me.columnKeihi6Zandaka = MyBase.Columns("Keihi6Zandaka")
            Me.columnKeihi6HaifuZengetsuZandaka = MyBase.Columns("Keihi6HaifuZengetsuZandaka")
            Me.columnKeihi6HaifuHasseiGaku = MyBase.Columns("Keihi6HaifuHasseiGaku")
            Me.columnKeihi6HaifuZandaka = MyBase.Columns("Keihi6HaifuZandaka")
            Me.columnKeihi6JikkoYosangaku = MyBase.Columns("Keihi6JikkoYosangaku")
            Me.columnKeihi7ZengetsuZandaka = MyBase.Columns("Keihi7ZengetsuZandaka")
            Me.columnKeihi7HasseiGaku = MyBase.Columns("Keihi7HasseiGaku")
            Me.columnKeihi7Zandaka = MyBase.Columns("Keihi7Zandaka")
            Me.columnKeihi7HaifuZengetsuZandaka = MyBase.Columns("Keihi7HaifuZengetsuZandaka")
            Me.columnKeihi7HaifuHasseiGaku = MyBase.Columns("Keihi7HaifuHasseiGaku")
            Me.columnKeihi7HaifuZandaka = MyBase.Columns("Keihi7HaifuZandaka")
            Me.columnKeihi7JikkoYosangaku = MyBase.Columns("Keihi7JikkoYosangaku")
            ' Last group bound. After this line every field holds either its named column or
            ' Nothing, and none keeps a reference from an earlier binding.
            Me.columnKeihi8ZengetsuZandaka = MyBase.Columns("Keihi8ZengetsuZandaka")
            Me.columnKeihi8HasseiGaku = MyBase.Columns("Keihi8HasseiGaku")
            Me.columnKeihi8Zandaka = MyBase.Columns("Keihi8Zandaka")
            Me.columnKeihi8HaifuZengetsuZandaka = MyBase.Columns("Keihi8HaifuZengetsuZandaka")
            Me.columnKeihi8HaifuHasseiGaku = MyBase.Columns("Keihi8HaifuHasseiGaku")
            Me.columnKeihi8HaifuZandaka = MyBase.Columns("Keihi8HaifuZandaka")
            Me.columnKeihi8JikkoYosangaku = MyBase.Columns("Keihi8JikkoYosangaku")
        End Sub

    End Class

End Class
