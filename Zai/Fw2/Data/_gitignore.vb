' Defines a typed DataSet table whose rows are keyed by three integer IDs. Each row also carries a
' few code and name columns and 104 Decimal columns, laid out as 13 numbered groups of four
' columns, once with a KessanNashi suffix and once without. InitClass builds the schema in a fixed
' order and makes the three ID columns a non-null composite primary key. Rows come from NewRow,
' which the overridden NewRowFromBuilder turns into C_ZaiBumonHojoZandakaRow instances, and each
' row change or deletion is re-raised as a typed event after the base DataTable's own. Row
' accessors come in pairs: an N-prefixed one exposing the raw column value, and an Integer one
' routed through NullReplace.NInt.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonHojoZandakaData
    Inherits System.Data.DataSet

    Partial Public Class C_ZaiBumonHojoZandakaDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full 113-column schema: 4 Int32 columns, 5 String columns, then 104 Decimal
        ''' columns. Column ordinals follow this Add order, so inserting or moving a line shifts
        ''' every later ordinal and changes the ItemArray layout, and code that reads columns by
        ''' index would then get a different column. No column is given a default value, so every
        ''' column of a fresh row holds DBNull until it is assigned. Only the three ID columns
        ''' refuse to keep DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' The three NaibuID columns sit at ordinals 0 to 2 and become the primary key in this
            ' same order, which is also the order Rows.Find expects its three key values in.
            Me.columnBumonNaibuID = New System.Data.DataColumn("BumonNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnKamokuNaibuID = New System.Data.DataColumn("KamokuNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New System.Data.DataColumn("HojoNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            ' KamokuCode is an Int32 kept at ordinal 3 next to the String KamokuCodeChar at
            ' ordinal 4. Nothing in this table links the two, so writing one never updates the
            ' other.
            Me.columnKamokuCode = New System.Data.DataColumn("KamokuCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New System.Data.DataColumn("KamokuCodeChar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            ' HojoCode, at ordinal 5, is stored only as a String and has no Int32 counterpart like
            ' KamokuCode.
            Me.columnHojoCode = New System.Data.DataColumn("HojoCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            ' KamokuHyojiName and HojoHyojiName keep the default MaxLength, so text of any length
            ' or DBNull is accepted.
            Me.columnKamokuHyojiName = New System.Data.DataColumn("KamokuHyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnHojoHyojiName = New System.Data.DataColumn("HojoHyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoHyojiName)
            ' KariKashiKbn is a plain String with no constraint or allowed-value list, so the
            ' table accepts any text or DBNull here. It is the last non-amount column, at ordinal
            ' 8.
            Me.columnKariKashiKbn = New System.Data.DataColumn("KariKashiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKashiKbn)
            ' The amount block starts at ordinal 9 with thirteen KessanNashi groups. Each group is
            ' laid out as KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka for the
            ' same number, and group n begins at ordinal 9 + 4 × (n − 1). For group 2 that is 9 +
            ' 4 = 13, so KashikataHasseiGaku2KessanNashi sits at 14.
            Me.columnKarikataHasseiGaku1KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1KessanNashi)
            Me.columnKashikataHasseiGaku1KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1KessanNashi)
            ' HasseiGaku1KessanNashi and Zandaka1KessanNashi are stored columns, not expressions,
            ' because the third constructor argument is Nothing. The table therefore never derives
            ' them from the Karikata and Kashikata values, and whoever fills a row must write all
            ' four columns of the group.
            Me.columnHasseiGaku1KessanNashi = New System.Data.DataColumn("HasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku1KessanNashi)
            Me.columnZandaka1KessanNashi = New System.Data.DataColumn("Zandaka1KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka1KessanNashi)
            Me.columnKarikataHasseiGaku2KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2KessanNashi)
            Me.columnKashikataHasseiGaku2KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2KessanNashi)
            Me.columnHasseiGaku2KessanNashi = New System.Data.DataColumn("HasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku2KessanNashi)
            Me.columnZandaka2KessanNashi = New System.Data.DataColumn("Zandaka2KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka2KessanNashi)
            Me.columnKarikataHasseiGaku3KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3KessanNashi)
            Me.columnKashikataHasseiGaku3KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3KessanNashi)
            Me.columnHasseiGaku3KessanNashi = New System.Data.DataColumn("HasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku3KessanNashi)
            Me.columnZandaka3KessanNashi = New System.Data.DataColumn("Zandaka3KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka3KessanNashi)
            ' Group 4 begins at 9 + 4 × 3 = 21, so Zandaka4KessanNashi, which closes it, lands at
            ' 24.
            Me.columnKarikataHasseiGaku4KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4KessanNashi)
            Me.columnKashikataHasseiGaku4KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4KessanNashi)
            Me.columnHasseiGaku4KessanNashi = New System.Data.DataColumn("HasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku4KessanNashi)
            Me.columnZandaka4KessanNashi = New System.Data.DataColumn("Zandaka4KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka4KessanNashi)
            Me.columnKarikataHasseiGaku5KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5KessanNashi)
            Me.columnKashikataHasseiGaku5KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5KessanNashi)
            Me.columnHasseiGaku5KessanNashi = New System.Data.DataColumn("HasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku5KessanNashi)
            Me.columnZandaka5KessanNashi = New System.Data.DataColumn("Zandaka5KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka5KessanNashi)
            ' Group 6 begins at 9 + 4 × 5 = 29, putting Zandaka6KessanNashi at 32.
            Me.columnKarikataHasseiGaku6KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6KessanNashi)
            Me.columnKashikataHasseiGaku6KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6KessanNashi)
            Me.columnHasseiGaku6KessanNashi = New System.Data.DataColumn("HasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku6KessanNashi)
            Me.columnZandaka6KessanNashi = New System.Data.DataColumn("Zandaka6KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka6KessanNashi)
            Me.columnKarikataHasseiGaku7KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7KessanNashi)
            Me.columnKashikataHasseiGaku7KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7KessanNashi)
            Me.columnHasseiGaku7KessanNashi = New System.Data.DataColumn("HasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku7KessanNashi)
            Me.columnZandaka7KessanNashi = New System.Data.DataColumn("Zandaka7KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka7KessanNashi)
            Me.columnKarikataHasseiGaku8KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8KessanNashi)
            Me.columnKashikataHasseiGaku8KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8KessanNashi)
            Me.columnHasseiGaku8KessanNashi = New System.Data.DataColumn("HasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku8KessanNashi)
            Me.columnZandaka8KessanNashi = New System.Data.DataColumn("Zandaka8KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka8KessanNashi)
            Me.columnKarikataHasseiGaku9KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9KessanNashi)
            Me.columnKashikataHasseiGaku9KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9KessanNashi)
            Me.columnHasseiGaku9KessanNashi = New System.Data.DataColumn("HasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku9KessanNashi)
            Me.columnZandaka9KessanNashi = New System.Data.DataColumn("Zandaka9KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka9KessanNashi)
            ' Group 10 begins at 9 + 4 × 9 = 45, so HasseiGaku10KessanNashi is at 47 and
            ' Zandaka10KessanNashi at 48.
            Me.columnKarikataHasseiGaku10KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10KessanNashi)
            Me.columnKashikataHasseiGaku10KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10KessanNashi)
            Me.columnHasseiGaku10KessanNashi = New System.Data.DataColumn("HasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku10KessanNashi)
            Me.columnZandaka10KessanNashi = New System.Data.DataColumn("Zandaka10KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka10KessanNashi)
            Me.columnKarikataHasseiGaku11KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11KessanNashi)
            Me.columnKashikataHasseiGaku11KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11KessanNashi)
            Me.columnHasseiGaku11KessanNashi = New System.Data.DataColumn("HasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku11KessanNashi)
            Me.columnZandaka11KessanNashi = New System.Data.DataColumn("Zandaka11KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka11KessanNashi)
            Me.columnKarikataHasseiGaku12KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12KessanNashi)
            Me.columnKashikataHasseiGaku12KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12KessanNashi)
            Me.columnHasseiGaku12KessanNashi = New System.Data.DataColumn("HasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku12KessanNashi)
            Me.columnZandaka12KessanNashi = New System.Data.DataColumn("Zandaka12KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka12KessanNashi)
            ' The last KessanNashi group begins at 9 + 4 × 12 = 57 and ends with
            ' Zandaka13KessanNashi at 60, just before the unsuffixed block.
            Me.columnKarikataHasseiGaku13KessanNashi = New System.Data.DataColumn("KarikataHasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13KessanNashi)
            Me.columnKashikataHasseiGaku13KessanNashi = New System.Data.DataColumn("KashikataHasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13KessanNashi)
            Me.columnHasseiGaku13KessanNashi = New System.Data.DataColumn("HasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku13KessanNashi)
            Me.columnZandaka13KessanNashi = New System.Data.DataColumn("Zandaka13KessanNashi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka13KessanNashi)
            ' The second block repeats the same thirteen four-column groups without the suffix,
            ' starting at ordinal 61 (9 + 52). Group n here begins at 61 + 4 × (n − 1), so each
            ' KessanNashi column and its unsuffixed twin are always 52 ordinals apart. For
            ' example, Zandaka1KessanNashi at 12 pairs with Zandaka1 at 64.
            Me.columnKarikataHasseiGaku1 = New System.Data.DataColumn("KarikataHasseiGaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1)
            Me.columnKashikataHasseiGaku1 = New System.Data.DataColumn("KashikataHasseiGaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1)
            Me.columnHasseiGaku1 = New System.Data.DataColumn("HasseiGaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku1)
            Me.columnZandaka1 = New System.Data.DataColumn("Zandaka1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka1)
            Me.columnKarikataHasseiGaku2 = New System.Data.DataColumn("KarikataHasseiGaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2)
            Me.columnKashikataHasseiGaku2 = New System.Data.DataColumn("KashikataHasseiGaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2)
            Me.columnHasseiGaku2 = New System.Data.DataColumn("HasseiGaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku2)
            Me.columnZandaka2 = New System.Data.DataColumn("Zandaka2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka2)
            Me.columnKarikataHasseiGaku3 = New System.Data.DataColumn("KarikataHasseiGaku3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3)
            Me.columnKashikataHasseiGaku3 = New System.Data.DataColumn("KashikataHasseiGaku3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3)
            Me.columnHasseiGaku3 = New System.Data.DataColumn("HasseiGaku3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku3)
            Me.columnZandaka3 = New System.Data.DataColumn("Zandaka3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka3)
            Me.columnKarikataHasseiGaku4 = New System.Data.DataColumn("KarikataHasseiGaku4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4)
            Me.columnKashikataHasseiGaku4 = New System.Data.DataColumn("KashikataHasseiGaku4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4)
            Me.columnHasseiGaku4 = New System.Data.DataColumn("HasseiGaku4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku4)
            Me.columnZandaka4 = New System.Data.DataColumn("Zandaka4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka4)
            Me.columnKarikataHasseiGaku5 = New System.Data.DataColumn("KarikataHasseiGaku5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5)
            Me.columnKashikataHasseiGaku5 = New System.Data.DataColumn("KashikataHasseiGaku5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5)
            ' Unsuffixed group 5 begins at 61 + 16 = 77, so HasseiGaku5 is at 79, matching
            ' HasseiGaku5KessanNashi at 27 plus 52.
            Me.columnHasseiGaku5 = New System.Data.DataColumn("HasseiGaku5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku5)
            Me.columnZandaka5 = New System.Data.DataColumn("Zandaka5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka5)
            Me.columnKarikataHasseiGaku6 = New System.Data.DataColumn("KarikataHasseiGaku6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6)
            Me.columnKashikataHasseiGaku6 = New System.Data.DataColumn("KashikataHasseiGaku6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6)
            Me.columnHasseiGaku6 = New System.Data.DataColumn("HasseiGaku6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku6)
            Me.columnZandaka6 = New System.Data.DataColumn("Zandaka6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka6)
            Me.columnKarikataHasseiGaku7 = New System.Data.DataColumn("KarikataHasseiGaku7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7)
            Me.columnKashikataHasseiGaku7 = New System.Data.DataColumn("KashikataHasseiGaku7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7)
            Me.columnHasseiGaku7 = New System.Data.DataColumn("HasseiGaku7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku7)
            Me.columnZandaka7 = New System.Data.DataColumn("Zandaka7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka7)
            Me.columnKarikataHasseiGaku8 = New System.Data.DataColumn("KarikataHasseiGaku8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8)
            Me.columnKashikataHasseiGaku8 = New System.Data.DataColumn("KashikataHasseiGaku8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8)
            Me.columnHasseiGaku8 = New System.Data.DataColumn("HasseiGaku8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku8)
            Me.columnZandaka8 = New System.Data.DataColumn("Zandaka8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka8)
            Me.columnKarikataHasseiGaku9 = New System.Data.DataColumn("KarikataHasseiGaku9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9)
            Me.columnKashikataHasseiGaku9 = New System.Data.DataColumn("KashikataHasseiGaku9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9)
            ' HasseiGaku9 falls at 61 + 32 + 2 = 95; like every amount column it is DBNull on a
            ' new row, not 0.
            Me.columnHasseiGaku9 = New System.Data.DataColumn("HasseiGaku9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku9)
            Me.columnZandaka9 = New System.Data.DataColumn("Zandaka9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka9)
            Me.columnKarikataHasseiGaku10 = New System.Data.DataColumn("KarikataHasseiGaku10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10)
            Me.columnKashikataHasseiGaku10 = New System.Data.DataColumn("KashikataHasseiGaku10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10)
            Me.columnHasseiGaku10 = New System.Data.DataColumn("HasseiGaku10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku10)
            Me.columnZandaka10 = New System.Data.DataColumn("Zandaka10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka10)
            Me.columnKarikataHasseiGaku11 = New System.Data.DataColumn("KarikataHasseiGaku11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11)
            Me.columnKashikataHasseiGaku11 = New System.Data.DataColumn("KashikataHasseiGaku11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11)
            Me.columnHasseiGaku11 = New System.Data.DataColumn("HasseiGaku11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku11)
            Me.columnZandaka11 = New System.Data.DataColumn("Zandaka11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka11)
            Me.columnKarikataHasseiGaku12 = New System.Data.DataColumn("KarikataHasseiGaku12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12)
            Me.columnKashikataHasseiGaku12 = New System.Data.DataColumn("KashikataHasseiGaku12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12)
            Me.columnHasseiGaku12 = New System.Data.DataColumn("HasseiGaku12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku12)
            Me.columnZandaka12 = New System.Data.DataColumn("Zandaka12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka12)
            Me.columnKarikataHasseiGaku13 = New System.Data.DataColumn("KarikataHasseiGaku13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13)
            Me.columnKashikataHasseiGaku13 = New System.Data.DataColumn("KashikataHasseiGaku13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13)
            Me.columnHasseiGaku13 = New System.Data.DataColumn("HasseiGaku13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku13)
            ' Zandaka13 is added last, at 61 + 48 + 3 = 112, so Columns.Count is 113 once
            ' InitClass finishes.
            Me.columnZandaka13 = New System.Data.DataColumn("Zandaka13", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka13)
            ' Passing True makes this composite unique constraint the table's primary key. Adding
            ' a row whose three IDs all equal an existing row's raises ConstraintException while
            ' constraints are enforced. Rows may share any two IDs as long as the third differs,
            ' so (1, 5, 7) and (1, 5, 8) can both be present.
            Me.Constraints.Add(New System.Data.UniqueConstraint("CZaiBumonHojoZandakaDataKey1", New System.Data.DataColumn() {Me.columnBumonNaibuID, Me.columnKamokuNaibuID, Me.columnHojoNaibuID}, True))
            ' DBNull is rejected on each key column, so a row still holding DBNull in any of them
            ' fails with NoNullAllowedException when added. Because the Integer setters cannot
            ' store DBNull, that state comes only from a column never assigned or from an
            ' N-prefixed setter.
            Me.columnBumonNaibuID.AllowDBNull = False
            Me.columnKamokuNaibuID.AllowDBNull = False
            Me.columnHojoNaibuID.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached row that is not in the table until passed to Rows.Add. Its key
        ''' columns start as DBNull, so all three IDs must be set before adding it. The CType
        ''' succeeds because NewRow goes through NewRowFromBuilder below.
        ''' </summary>
        Public Function NewC_ZaiBumonHojoZandakaRow() As C_ZaiBumonHojoZandakaRow
            Return CType(Me.NewRow, C_ZaiBumonHojoZandakaRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it materialises a row, so every row it holds is a
        ''' C_ZaiBumonHojoZandakaRow. Without it, the casts in NewC_ZaiBumonHojoZandakaRow and in
        ''' the event overrides would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New C_ZaiBumonHojoZandakaRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable for the places where it needs the row
        ''' type, such as building arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiBumonHojoZandakaRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, so untyped RowChanged subscribers see the change before typed
        ''' ones. The typed event passes the already-cast row and the original DataRowAction, for
        ''' example Add after Rows.Add or Change after an edit is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Testing the event's backing delegate skips building a
            ' C_ZaiBumonHojoZandakaRowChangeEvent object when no handler is attached.
            If (Not (Me.C_ZaiBumonHojoZandakaRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZandakaRowChanged(Me, New C_ZaiBumonHojoZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Changing fires before the new values are committed, and an exception thrown by a typed
        ''' handler propagates out of the Add or edit call that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonHojoZandakaRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZandakaRowChanging(Me, New C_ZaiBumonHojoZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Delete has already run by the time this fires, so handlers should not read the row
        ''' through the typed properties: they use the default row version, and reading it can
        ''' throw.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonHojoZandakaRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZandakaRowDeleted(Me, New C_ZaiBumonHojoZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Deleting fires before the row is marked deleted, so typed handlers can still read its
        ''' current values here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonHojoZandakaRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZandakaRowDeleting(Me, New C_ZaiBumonHojoZandakaRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change immediately, so the row leaves the
        ''' table with no Deleted state behind, and GetChanges will not list it afterwards. The
        ''' Deleting and Deleted events above still fire during the call.
        ''' </summary>
        Public Sub RemoveC_ZaiBumonHojoZandakaRow(ByVal row As C_ZaiBumonHojoZandakaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Holds the owning typed table, cast once in the constructor so the accessors can reach
        ''' their column objects without casting Table on every access. The class is marked
        ''' DebuggerStepThrough, so the debugger steps over these members.
        ''' </summary>
        Private tableC_ZaiBumonHojoZandaka As C_ZaiBumonHojoZandakaDataTable

        ''' <summary>
        ''' Called from NewRowFromBuilder with the builder the table supplies. That builder binds
        ''' the row to the table, so Me.Table is already this typed table when it is cast and
        ''' stored.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The field keeps this table reference even if the row is later removed. The accessors
            ' use it only to reach column names.
            Me.tableC_ZaiBumonHojoZandaka = CType(Me.Table, C_ZaiBumonHojoZandakaDataTable)
        End Sub

        ''' <summary>
        ''' Raw accessor: returns the stored object unchanged, either a boxed Integer or
        ''' DBNull.Value. The setter accepts any object, including DBNull.Value to clear the column,
        ''' and a value that cannot be converted to Int32 raises ArgumentException.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                ' The column is resolved by name on every access through the string indexer, with
                ' the name taken from the column object rather than a literal.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed accessor for the same column. The getter passes the raw value, DBNull included, to
        ''' NullReplace.NInt and returns the Integer it produces. The setter always stores a real
        ''' Integer, so this property cannot write DBNull; use NBumonNaibuID to test for or assign a
        ''' missing value.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZandaka.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' Assigning Nothing in Visual Basic arrives here as 0, not DBNull, because the
                ' parameter is the value type Integer.
                Me(Me.tableC_ZaiBumonHojoZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same raw/typed pairing as NBumonNaibuID for the second key column. Reading
        ''' through this property is how a caller can tell whether KamokuNaibuID is still DBNull on
        ''' a fresh row.
        ''' </summary>
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Mirrors BumonNaibuID. Because the column is part of the composite key, changing it on a
        ''' row already in the table re-checks uniqueness when the change is committed. A clash with
        ''' another row's (BumonNaibuID, KamokuNaibuID, HojoNaibuID) raises ConstraintException.
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZandaka.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' Outside a BeginEdit/EndEdit pair this assignment commits at once, so the key
                ' check and the Changing/Changed events run during this single line.
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
