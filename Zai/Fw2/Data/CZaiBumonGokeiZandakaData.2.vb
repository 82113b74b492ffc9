' Declares a typed DataTable nested inside a DataSet-derived class, and keeps one private
' DataColumn field for each of its 167 columns. The columns are 11 identifying columns, then 13
' numbered blocks of six amount columns whose names end in KessanNashi, then 13 matching blocks
' without that suffix. InitVars is the one place that fills these fields: it looks each column up
' by its exact name in the table's own column collection. Option Strict Off permits late binding
' and implicit narrowing conversions in this file, and Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits DataSet
	
	Partial Public Class C_ZaiBumonGokeiZandakaDataTable
		Inherits DataTable
        Implements System.Collections.IEnumerable
		
		''' <summary>
		''' The eleven fields from here through columnShukeisakiNaibuID hold the identifying and
		''' classification columns, as opposed to the numbered amount columns that follow. Being
		''' Private, these fields are reachable only from code inside
		''' C_ZaiBumonGokeiZandakaDataTable. Each stays Nothing until InitVars assigns it, so
		''' reading one before that call gives Nothing, not a column.
		''' </summary>
		Private columnBumonNaibuID As DataColumn
		Private columnBumonCode As DataColumn
		Private columnKamokuKbn As DataColumn
		Private columnGokeiNaibuID As DataColumn
		Private columnGokeiCode As DataColumn
		Private columnGokeiCodeChar As DataColumn
		Private columnGokeiHyojiName As DataColumn
		Private columnHyoKbn As DataColumn
		Private columnLevelKbn As DataColumn
		Private columnSeifuKbn As DataColumn
		''' <summary>
		''' This is the last identifying field. InitVars binds these eleven first, in the same order
		''' they are declared here, before any amount column.
		''' </summary>
		Private columnShukeisakiNaibuID As DataColumn
		
		''' <summary>
		''' Amount fields come in blocks of six, one block for each number from 1 through 13. Each
		''' block runs in the same order: Karikata, Kashikata, HasseiGaku, Zandaka, HaifuHasseiGaku,
		''' HaifuRuikeiGaku. Every name in this first run of 78 fields carries the KessanNashi
		''' suffix.
		''' </summary>
		Private columnKarikataHasseiGaku1KessanNashi As DataColumn
		Private columnKashikataHasseiGaku1KessanNashi As DataColumn
		Private columnHasseiGaku1KessanNashi As DataColumn
		Private columnZandaka1KessanNashi As DataColumn
		Private columnHaifuHasseiGaku1KessanNashi As DataColumn
		Private columnHaifuRuikeiGaku1KessanNashi As DataColumn
		''' <summary>
		''' Block 2 starts here. The number embedded in each name, not the field's position in the
		''' list, is what ties a field to its column: columnZandaka2KessanNashi is bound to the
		''' column named Zandaka2KessanNashi.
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
		''' Block 13 closes the suffixed run, so 13 blocks of 6 give 78 fields, ending with
		''' columnHaifuRuikeiGaku13KessanNashi.
		''' </summary>
		Private columnKarikataHasseiGaku13KessanNashi As DataColumn
		Private columnKashikataHasseiGaku13KessanNashi As DataColumn
		Private columnHasseiGaku13KessanNashi As DataColumn
		Private columnZandaka13KessanNashi As DataColumn
		Private columnHaifuHasseiGaku13KessanNashi As DataColumn
		Private columnHaifuRuikeiGaku13KessanNashi As DataColumn
		''' <summary>
		''' The second run repeats the same 13 blocks of six with identical base names but no
		''' KessanNashi suffix, which gives another 78 fields. A field here and its counterpart
		''' above, such as columnZandaka1 and columnZandaka1KessanNashi, refer to two distinct
		''' columns of the table.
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
		''' Block 13 of the unsuffixed run. A fourteenth block would need six fields here, six in
		''' the suffixed run and twelve matching lookups in InitVars, or the two runs would stop
		''' mirroring each other.
		''' </summary>
		Private columnKarikataHasseiGaku13 As DataColumn
		Private columnKashikataHasseiGaku13 As DataColumn
		Private columnHasseiGaku13 As DataColumn
		Private columnZandaka13 As DataColumn
		Private columnHaifuHasseiGaku13 As DataColumn
		Private columnHaifuRuikeiGaku13 As DataColumn
		
		''' <summary>
		''' Resolves every column field by name against MyBase.Columns, the table's
		''' DataColumnCollection, whose string indexer returns Nothing when no column has that name
		''' instead of throwing. Because it only reads the collection, the columns must already be
		''' added when it runs, or the fields stay Nothing. Calling it again rebinds each field to
		''' whichever column currently carries that name. It is Friend, so code anywhere in the same
		''' assembly may call it.
		''' </summary>
		Friend Sub InitVars()
            ' The eleven identifying columns are bound first. The string literal on each line must
            ' equal the column's name in the table. The field name can differ from it without
            ' affecting the lookup.
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
            Me.columnGokeiCode = MyBase.Columns("GokeiCode")
            Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnLevelKbn = MyBase.Columns("LevelKbn")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            ' Suffixed block 1. The six lookups follow the same order as the field declarations,
            ' which makes each line easy to check against its field. The order is not needed for
            ' correctness, since each assignment is independent of the others.
            Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = MyBase.Columns("HasseiGaku1KessanNashi")
            Me.columnZandaka1KessanNashi = MyBase.Columns("Zandaka1KessanNashi")
            Me.columnHaifuHasseiGaku1KessanNashi = MyBase.Columns("HaifuHasseiGaku1KessanNashi")
            Me.columnHaifuRuikeiGaku1KessanNashi = MyBase.Columns("HaifuRuikeiGaku1KessanNashi")
            Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = MyBase.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = MyBase.Columns("Zandaka2KessanNashi")
            Me.columnHaifuHasseiGaku2KessanNashi = MyBase.Columns("HaifuHasseiGaku2KessanNashi")
            Me.columnHaifuRuikeiGaku2KessanNashi = MyBase.Columns("HaifuRuikeiGaku2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = MyBase.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = MyBase.Columns("Zandaka3KessanNashi")
            Me.columnHaifuHasseiGaku3KessanNashi = MyBase.Columns("HaifuHasseiGaku3KessanNashi")
            Me.columnHaifuRuikeiGaku3KessanNashi = MyBase.Columns("HaifuRuikeiGaku3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = MyBase.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = MyBase.Columns("Zandaka4KessanNashi")
            Me.columnHaifuHasseiGaku4KessanNashi = MyBase.Columns("HaifuHasseiGaku4KessanNashi")
            Me.columnHaifuRuikeiGaku4KessanNashi = MyBase.Columns("HaifuRuikeiGaku4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = MyBase.Columns("HasseiGaku5KessanNashi")
            Me.columnZandaka5KessanNashi = MyBase.Columns("Zandaka5KessanNashi")
            Me.columnHaifuHasseiGaku5KessanNashi = MyBase.Columns("HaifuHasseiGaku5KessanNashi")
            Me.columnHaifuRuikeiGaku5KessanNashi = MyBase.Columns("HaifuRuikeiGaku5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = MyBase.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = MyBase.Columns("Zandaka6KessanNashi")
            Me.columnHaifuHasseiGaku6KessanNashi = MyBase.Columns("HaifuHasseiGaku6KessanNashi")
            Me.columnHaifuRuikeiGaku6KessanNashi = MyBase.Columns("HaifuRuikeiGaku6KessanNashi")
            ' Each block changes only the number embedded in its six names. A wrong digit in one
            ' literal would bind that field to another block's column, or leave it Nothing if no
            ' such column exists, and nothing would fail until the field is used.
            Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = MyBase.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = MyBase.Columns("Zandaka7KessanNashi")
            Me.columnHaifuHasseiGaku7KessanNashi = MyBase.Columns("HaifuHasseiGaku7KessanNashi")
            Me.columnHaifuRuikeiGaku7KessanNashi = MyBase.Columns("HaifuRuikeiGaku7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = MyBase.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = MyBase.Columns("Zandaka8KessanNashi")
            Me.columnHaifuHasseiGaku8KessanNashi = MyBase.Columns("HaifuHasseiGaku8KessanNashi")
            Me.columnHaifuRuikeiGaku8KessanNashi = MyBase.Columns("HaifuRuikeiGaku8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = MyBase.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = MyBase.Columns("Zandaka9KessanNashi")
            Me.columnHaifuHasseiGaku9KessanNashi = MyBase.Columns("HaifuHasseiGaku9KessanNashi")
            Me.columnHaifuRuikeiGaku9KessanNashi = MyBase.Columns("HaifuRuikeiGaku9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = MyBase.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = MyBase.Columns("Zandaka10KessanNashi")
            Me.columnHaifuHasseiGaku10KessanNashi = MyBase.Columns("HaifuHasseiGaku10KessanNashi")
            Me.columnHaifuRuikeiGaku10KessanNashi = MyBase.Columns("HaifuRuikeiGaku10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = MyBase.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = MyBase.Columns("Zandaka11KessanNashi")
            Me.columnHaifuHasseiGaku11KessanNashi = MyBase.Columns("HaifuHasseiGaku11KessanNashi")
            Me.columnHaifuRuikeiGaku11KessanNashi = MyBase.Columns("HaifuRuikeiGaku11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = MyBase.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = MyBase.Columns("Zandaka12KessanNashi")
            Me.columnHaifuHasseiGaku12KessanNashi = MyBase.Columns("HaifuHasseiGaku12KessanNashi")
            Me.columnHaifuRuikeiGaku12KessanNashi = MyBase.Columns("HaifuRuikeiGaku12KessanNashi")
            ' Block 13 ends the suffixed lookups. The 78 assignments from block 1 through here
            ' match the 78 suffixed fields one for one.
            Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = MyBase.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = MyBase.Columns("Zandaka13KessanNashi")
            Me.columnHaifuHasseiGaku13KessanNashi = MyBase.Columns("HaifuHasseiGaku13KessanNashi")
            Me.columnHaifuRuikeiGaku13KessanNashi = MyBase.Columns("HaifuRuikeiGaku13KessanNashi")
            ' The unsuffixed lookups begin with block 1. The indexer matches whole names only, so
            ' HasseiGaku1 and HasseiGaku1KessanNashi resolve to different columns even though one
            ' name is a prefix of the other.
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
            Me.columnZandaka1 = MyBase.Columns("Zandaka1")
            Me.columnHaifuHasseiGaku1 = MyBase.Columns("HaifuHasseiGaku1")
            Me.columnHaifuRuikeiGaku1 = MyBase.Columns("HaifuRuikeiGaku1")
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
            Me.columnZandaka2 = MyBase.Columns("Zandaka2")
            Me.columnHaifuHasseiGaku2 = MyBase.Columns("HaifuHasseiGaku2")
            Me.columnHaifuRuikeiGaku2 = MyBase.Columns("HaifuRuikeiGaku2")
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
            Me.columnZandaka3 = MyBase.Columns("Zandaka3")
            Me.columnHaifuHasseiGaku3 = MyBase.Columns("HaifuHasseiGaku3")
            Me.columnHaifuRuikeiGaku3 = MyBase.Columns("HaifuRuikeiGaku3")
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
            Me.columnZandaka4 = MyBase.Columns("Zandaka4")
            Me.columnHaifuHasseiGaku4 = MyBase.Columns("HaifuHasseiGaku4")
            Me.columnHaifuRuikeiGaku4 = MyBase.Columns("HaifuRuikeiGaku4")
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
            Me.columnZandaka5 = MyBase.Columns("Zandaka5")
            Me.columnHaifuHasseiGaku5 = MyBase.Columns("HaifuHasseiGaku5")
            Me.columnHaifuRuikeiGaku5 = MyBase.Columns("HaifuRuikeiGaku5")
            ' Blocks 6 through 12 follow the same six-line pattern. For block n the literals are
            ' KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka, HaifuHasseiGaku and
            ' HaifuRuikeiGaku, each followed directly by n with no separator, for example
            ' Zandaka6.
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
            Me.columnZandaka6 = MyBase.Columns("Zandaka6")
            Me.columnHaifuHasseiGaku6 = MyBase.Columns("HaifuHasseiGaku6")
            Me.columnHaifuRuikeiGaku6 = MyBase.Columns("HaifuRuikeiGaku6")
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
            Me.columnZandaka7 = MyBase.Columns("Zandaka7")
            Me.columnHaifuHasseiGaku7 = MyBase.Columns("HaifuHasseiGaku7")
            Me.columnHaifuRuikeiGaku7 = MyBase.Columns("HaifuRuikeiGaku7")
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
            Me.columnZandaka8 = MyBase.Columns("Zandaka8")
            Me.columnHaifuHasseiGaku8 = MyBase.Columns("HaifuHasseiGaku8")
            Me.columnHaifuRuikeiGaku8 = MyBase.Columns("HaifuRuikeiGaku8")
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
            Me.columnZandaka9 = MyBase.Columns("Zandaka9")
            Me.columnHaifuHasseiGaku9 = MyBase.Columns("HaifuHasseiGaku9")
            Me.columnHaifuRuikeiGaku9 = MyBase.Columns("HaifuRuikeiGaku9")
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
            Me.columnZandaka10 = MyBase.Columns("Zandaka10")
            Me.columnHaifuHasseiGaku10 = MyBase.Columns("HaifuHasseiGaku10")
            Me.columnHaifuRuikeiGaku10 = MyBase.Columns("HaifuRuikeiGaku10")
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
            Me.columnZandaka11 = MyBase.Columns("Zandaka11")
            Me.columnHaifuHasseiGaku11 = MyBase.Columns("HaifuHasseiGaku11")
            Me.columnHaifuRuikeiGaku11 = MyBase.Columns("HaifuRuikeiGaku11")
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
            Me.columnZandaka12 = MyBase.Columns("Zandaka12")
            Me.columnHaifuHasseiGaku12 = MyBase.Columns("HaifuHasseiGaku12")
            Me.columnHaifuRuikeiGaku12 = MyBase.Columns("HaifuRuikeiGaku12")
            ' Final block. After these six lines, all 167 declared fields have been assigned: each
            ' holds its column, or Nothing where the table has no column of that name.
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
            Me.columnHaifuHasseiGaku13 = MyBase.Columns("HaifuHasseiGaku13")
            Me.columnHaifuRuikeiGaku13 = MyBase.Columns("HaifuRuikeiGaku13")
        End Sub
		
	End Class
	
End Class
