' Keeps one cached DataColumn reference for each of 223 named columns of a DataTable type nested
' in a DataSet, and binds those references by name in InitVars. The fields are the only state
' here. InitVars writes every one of them. Any member that reads a column through a field
' therefore depends on InitVars having run after the columns were added to the table. The columns
' fall into three kinds: fourteen per-row columns, KishuZandaka, and two parallel sets of thirteen
' period groups of eight columns each. Option Strict Off allows late binding and implicit
' narrowing, although no assignment here needs either, because Columns(name) already returns a
' DataColumn.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches one DataColumn of this table, so typed accessors need not look a
        ''' column up by name on every access. The fields have no initializers and start as Nothing;
        ''' InitVars fills them. The first fourteen fields are per-row columns that belong to no
        ''' period.
        ''' </summary>
        Private columnKamokuNaibuID As DataColumn
        
        ''' <summary>
        ''' HojoNaibuID comes right after KamokuNaibuID. The per-row fields are declared in the same
        ''' order in which InitVars assigns them, so comparing the two lists side by side shows a
        ''' missing or duplicated pair at once.
        ''' </summary>
        Private columnHojoNaibuID As DataColumn
        
        ''' <summary>
        ''' KamokuCode and KamokuCodeChar are separate columns with separate fields. The lookup
        ''' matches whole names, so binding one never binds the other, even though one name begins
        ''' with the other.
        ''' </summary>
        Private columnKamokuCode As DataColumn
        
        Private columnKamokuCodeChar As DataColumn
        
        Private columnHojoCode As DataColumn
        
        ''' <summary>
        ''' KamokuHyojiName and HojoHyojiName each have their own field. A lookup that matches
        ''' neither leaves only that one field as Nothing; its neighbour is unaffected.
        ''' </summary>
        Private columnKamokuHyojiName As DataColumn
        
        Private columnHojoHyojiName As DataColumn
        
        ''' <summary>
        ''' This field and the five after it, ending at TotalSeifuKbn, all end in Kbn. Each is bound
        ''' by its own full name, and nothing in this code treats the shared suffix in a special
        ''' way.
        ''' </summary>
        Private columnYosoKbn As DataColumn
        
        Private columnKariKashiKbn As DataColumn
        
        Private columnBSPLKbn As DataColumn
        
        Private columnTotalHyoKbn As DataColumn
        
        Private columnTotalLevelKbn As DataColumn
        
        Private columnTotalSeifuKbn As DataColumn
        
        ''' <summary>
        ''' ShukeisakiNaibuID is the fourteenth and last per-row field. Together with KishuZandaka
        ''' it makes up the 15 period-free columns counted in the closing comment of InitVars.
        ''' </summary>
        Private columnShukeisakiNaibuID As DataColumn
        
        ''' <summary>
        ''' KishuZandaka is a single column for the whole row. It has no period number and no
        ''' KessanNashi counterpart, so it sits outside both sets of thirteen period groups.
        ''' </summary>
        Private columnKishuZandaka As DataColumn
        
        ''' <summary>
        ''' From here the fields repeat in groups of eight per period, for periods 1 to 13. Every
        ''' group uses the same order: KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka,
        ''' Koteihi, Hendohi, KoteihiRuikei, HendohiRuikei, each with the period number and the
        ''' KessanNashi suffix. That gives 8 × 13 = 104 fields in this set. Adding a period or a
        ''' figure needs a field here, an assignment in InitVars and a column of the same name in
        ''' the table schema.
        ''' </summary>
        Private columnKarikataHasseiGaku1KessanNashi As DataColumn
        
        ''' <summary>
        ''' Every field of a period group is a separate reference. The table may order its columns
        ''' any way it likes, because InitVars finds each column by name and never by position.
        ''' </summary>
        Private columnKashikataHasseiGaku1KessanNashi As DataColumn
        
        ''' <summary>
        ''' Position rule for either set: figure k of period p is field (p − 1) × 8 + k.
        ''' HasseiGaku1KessanNashi has k = 3 and p = 1, so it is field 3 of the KessanNashi set.
        ''' </summary>
        Private columnHasseiGaku1KessanNashi As DataColumn
        
        Private columnZandaka1KessanNashi As DataColumn
        
        Private columnKoteihi1KessanNashi As DataColumn
        
        Private columnHendohi1KessanNashi As DataColumn
        
        Private columnKoteihiRuikei1KessanNashi As DataColumn
        
        Private columnHendohiRuikei1KessanNashi As DataColumn
        
        ''' <summary>
        ''' Period 2 begins here at field (2 − 1) × 8 + 1 = 9 of the KessanNashi set, and it ends at
        ''' field 16 with HendohiRuikei2KessanNashi.
        ''' </summary>
        Private columnKarikataHasseiGaku2KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku2KessanNashi As DataColumn
        
        Private columnHasseiGaku2KessanNashi As DataColumn
        
        Private columnZandaka2KessanNashi As DataColumn
        
        Private columnKoteihi2KessanNashi As DataColumn
        
        Private columnHendohi2KessanNashi As DataColumn
        
        Private columnKoteihiRuikei2KessanNashi As DataColumn
        
        Private columnHendohiRuikei2KessanNashi As DataColumn
        
        Private columnKarikataHasseiGaku3KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku3KessanNashi As DataColumn
        
        Private columnHasseiGaku3KessanNashi As DataColumn
        
        Private columnZandaka3KessanNashi As DataColumn
        
        Private columnKoteihi3KessanNashi As DataColumn
        
        Private columnHendohi3KessanNashi As DataColumn
        
        Private columnKoteihiRuikei3KessanNashi As DataColumn
        
        Private columnHendohiRuikei3KessanNashi As DataColumn
        
        ''' <summary>
        ''' Period 4 begins at field (4 − 1) × 8 + 1 = 25. Its eight names differ from those of
        ''' period 3 only in the digit before KessanNashi.
        ''' </summary>
        Private columnKarikataHasseiGaku4KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku4KessanNashi As DataColumn
        
        Private columnHasseiGaku4KessanNashi As DataColumn
        
        Private columnZandaka4KessanNashi As DataColumn
        
        Private columnKoteihi4KessanNashi As DataColumn
        
        Private columnHendohi4KessanNashi As DataColumn
        
        Private columnKoteihiRuikei4KessanNashi As DataColumn
        
        Private columnHendohiRuikei4KessanNashi As DataColumn
        
        Private columnKarikataHasseiGaku5KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku5KessanNashi As DataColumn
        
        Private columnHasseiGaku5KessanNashi As DataColumn
        
        ''' <summary>
        ''' Worked example of the position rule: Zandaka is figure k = 4 and this is period p = 5,
        ''' so (5 − 1) × 8 + 4 = 36. That makes it field 36 of the KessanNashi set.
        ''' </summary>
        Private columnZandaka5KessanNashi As DataColumn
        
        Private columnKoteihi5KessanNashi As DataColumn
        
        Private columnHendohi5KessanNashi As DataColumn
        
        Private columnKoteihiRuikei5KessanNashi As DataColumn
        
        Private columnHendohiRuikei5KessanNashi As DataColumn
        
        ''' <summary>
        ''' Period 6 begins at field 41 of the KessanNashi set, which is 40 fields after
        ''' KarikataHasseiGaku1KessanNashi.
        ''' </summary>
        Private columnKarikataHasseiGaku6KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku6KessanNashi As DataColumn
        
        Private columnHasseiGaku6KessanNashi As DataColumn
        
        Private columnZandaka6KessanNashi As DataColumn
        
        Private columnKoteihi6KessanNashi As DataColumn
        
        Private columnHendohi6KessanNashi As DataColumn
        
        Private columnKoteihiRuikei6KessanNashi As DataColumn
        
        Private columnHendohiRuikei6KessanNashi As DataColumn
        
        Private columnKarikataHasseiGaku7KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku7KessanNashi As DataColumn
        
        Private columnHasseiGaku7KessanNashi As DataColumn
        
        Private columnZandaka7KessanNashi As DataColumn
        
        Private columnKoteihi7KessanNashi As DataColumn
        
        Private columnHendohi7KessanNashi As DataColumn
        
        Private columnKoteihiRuikei7KessanNashi As DataColumn
        
        Private columnHendohiRuikei7KessanNashi As DataColumn
        
        ''' <summary>
        ''' Period 8 begins at field 57. The figure order inside the group is the same as in every
        ''' other period, so KoteihiRuikei8KessanNashi is field 63.
        ''' </summary>
        Private columnKarikataHasseiGaku8KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku8KessanNashi As DataColumn
        
        Private columnHasseiGaku8KessanNashi As DataColumn
        
        Private columnZandaka8KessanNashi As DataColumn
        
        Private columnKoteihi8KessanNashi As DataColumn
        
        Private columnHendohi8KessanNashi As DataColumn
        
        Private columnKoteihiRuikei8KessanNashi As DataColumn
        
        Private columnHendohiRuikei8KessanNashi As DataColumn
        
        Private columnKarikataHasseiGaku9KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku9KessanNashi As DataColumn
        
        Private columnHasseiGaku9KessanNashi As DataColumn
        
        Private columnZandaka9KessanNashi As DataColumn
        
        Private columnKoteihi9KessanNashi As DataColumn
        
        Private columnHendohi9KessanNashi As DataColumn
        
        Private columnKoteihiRuikei9KessanNashi As DataColumn
        
        Private columnHendohiRuikei9KessanNashi As DataColumn
        
        ''' <summary>
        ''' Period numbers are written without padding. Periods 1 to 9 use one digit and periods 10
        ''' to 13 use two, so a name built with a padded number such as 01 matches no column. Period
        ''' 10 begins at field 73.
        ''' </summary>
        Private columnKarikataHasseiGaku10KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku10KessanNashi As DataColumn
        
        Private columnHasseiGaku10KessanNashi As DataColumn
        
        Private columnZandaka10KessanNashi As DataColumn
        
        Private columnKoteihi10KessanNashi As DataColumn
        
        Private columnHendohi10KessanNashi As DataColumn
        
        Private columnKoteihiRuikei10KessanNashi As DataColumn
        
        Private columnHendohiRuikei10KessanNashi As DataColumn
        
        Private columnKarikataHasseiGaku11KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku11KessanNashi As DataColumn
        
        Private columnHasseiGaku11KessanNashi As DataColumn
        
        Private columnZandaka11KessanNashi As DataColumn
        
        Private columnKoteihi11KessanNashi As DataColumn
        
        Private columnHendohi11KessanNashi As DataColumn
        
        Private columnKoteihiRuikei11KessanNashi As DataColumn
        
        Private columnHendohiRuikei11KessanNashi As DataColumn
        
        Private columnKarikataHasseiGaku12KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku12KessanNashi As DataColumn
        
        Private columnHasseiGaku12KessanNashi As DataColumn
        
        Private columnZandaka12KessanNashi As DataColumn
        
        Private columnKoteihi12KessanNashi As DataColumn
        
        Private columnHendohi12KessanNashi As DataColumn
        
        Private columnKoteihiRuikei12KessanNashi As DataColumn
        
        Private columnHendohiRuikei12KessanNashi As DataColumn
        
        ''' <summary>
        ''' Period 13 is the last group of the KessanNashi set and fills fields 97 to 104. A name
        ''' for period 14 or period 0 has no field here, and the Columns lookup for it gives
        ''' Nothing.
        ''' </summary>
        Private columnKarikataHasseiGaku13KessanNashi As DataColumn
        
        Private columnKashikataHasseiGaku13KessanNashi As DataColumn
        
        Private columnHasseiGaku13KessanNashi As DataColumn
        
        Private columnZandaka13KessanNashi As DataColumn
        
        Private columnKoteihi13KessanNashi As DataColumn
        
        Private columnHendohi13KessanNashi As DataColumn
        
        Private columnKoteihiRuikei13KessanNashi As DataColumn
        
        ''' <summary>
        ''' This is the last field of the KessanNashi set: figure k = 8 of period 13 gives 12 × 8 +
        ''' 8 = 104.
        ''' </summary>
        Private columnHendohiRuikei13KessanNashi As DataColumn
        
        ''' <summary>
        ''' The second set repeats the same eight names and the same thirteen periods without the
        ''' KessanNashi suffix, which adds another 104 fields. Between them, the two sets hold each
        ''' figure with and without closing entries. For a given period and figure, the two columns
        ''' differ only by that suffix and have the same field type. Picking the wrong set therefore
        ''' reads the other figure and raises no error.
        ''' </summary>
        Private columnKarikataHasseiGaku1 As DataColumn
        
        ''' <summary>
        ''' The unsuffixed set uses the same position rule. KashikataHasseiGaku1 is field 2 of this
        ''' set and field 104 + 2 = 106 when both sets are counted together.
        ''' </summary>
        Private columnKashikataHasseiGaku1 As DataColumn
        
        Private columnHasseiGaku1 As DataColumn
        
        Private columnZandaka1 As DataColumn
        
        Private columnKoteihi1 As DataColumn
        
        Private columnHendohi1 As DataColumn
        
        Private columnKoteihiRuikei1 As DataColumn
        
        Private columnHendohiRuikei1 As DataColumn
        
        ''' <summary>
        ''' Period 2 of the unsuffixed set begins at field 9 of this set, which is field 113 across
        ''' both sets.
        ''' </summary>
        Private columnKarikataHasseiGaku2 As DataColumn
        
        Private columnKashikataHasseiGaku2 As DataColumn
        
        Private columnHasseiGaku2 As DataColumn
        
        Private columnZandaka2 As DataColumn
        
        Private columnKoteihi2 As DataColumn
        
        Private columnHendohi2 As DataColumn
        
        Private columnKoteihiRuikei2 As DataColumn
        
        Private columnHendohiRuikei2 As DataColumn
        
        Private columnKarikataHasseiGaku3 As DataColumn
        
        Private columnKashikataHasseiGaku3 As DataColumn
        
        Private columnHasseiGaku3 As DataColumn
        
        Private columnZandaka3 As DataColumn
        
        Private columnKoteihi3 As DataColumn
        
        Private columnHendohi3 As DataColumn
        
        Private columnKoteihiRuikei3 As DataColumn
        
        Private columnHendohiRuikei3 As DataColumn
        
        Private columnKarikataHasseiGaku4 As DataColumn
        
        Private columnKashikataHasseiGaku4 As DataColumn
        
        Private columnHasseiGaku4 As DataColumn
        
        Private columnZandaka4 As DataColumn
        
        Private columnKoteihi4 As DataColumn
        
        Private columnHendohi4 As DataColumn
        
        Private columnKoteihiRuikei4 As DataColumn
        
        Private columnHendohiRuikei4 As DataColumn
        
        Private columnKarikataHasseiGaku5 As DataColumn
        
        Private columnKashikataHasseiGaku5 As DataColumn
        
        Private columnHasseiGaku5 As DataColumn
        
        ''' <summary>
        ''' A field and its KessanNashi counterpart always sit at the same index in their own sets.
        ''' Zandaka5 is field 36 here, just as Zandaka5KessanNashi is field 36 in the first set.
        ''' </summary>
        Private columnZandaka5 As DataColumn
        
        Private columnKoteihi5 As DataColumn
        
        Private columnHendohi5 As DataColumn
        
        Private columnKoteihiRuikei5 As DataColumn
        
        Private columnHendohiRuikei5 As DataColumn
        
        Private columnKarikataHasseiGaku6 As DataColumn
        
        Private columnKashikataHasseiGaku6 As DataColumn
        
        Private columnHasseiGaku6 As DataColumn
        
        Private columnZandaka6 As DataColumn
        
        Private columnKoteihi6 As DataColumn
        
        Private columnHendohi6 As DataColumn
        
        Private columnKoteihiRuikei6 As DataColumn
        
        Private columnHendohiRuikei6 As DataColumn
        
        ''' <summary>
        ''' Period 7 begins at field (7 − 1) × 8 + 1 = 49 of the unsuffixed set.
        ''' </summary>
        Private columnKarikataHasseiGaku7 As DataColumn
        
        Private columnKashikataHasseiGaku7 As DataColumn
        
        Private columnHasseiGaku7 As DataColumn
        
        Private columnZandaka7 As DataColumn
        
        Private columnKoteihi7 As DataColumn
        
        Private columnHendohi7 As DataColumn
        
        Private columnKoteihiRuikei7 As DataColumn
        
        Private columnHendohiRuikei7 As DataColumn
        
        Private columnKarikataHasseiGaku8 As DataColumn
        
        Private columnKashikataHasseiGaku8 As DataColumn
        
        Private columnHasseiGaku8 As DataColumn
        
        Private columnZandaka8 As DataColumn
        
        Private columnKoteihi8 As DataColumn
        
        Private columnHendohi8 As DataColumn
        
        Private columnKoteihiRuikei8 As DataColumn
        
        Private columnHendohiRuikei8 As DataColumn
        
        ''' <summary>
        ''' Period 9 begins at field 65 of the unsuffixed set and ends at field 72 with
        ''' HendohiRuikei9.
        ''' </summary>
        Private columnKarikataHasseiGaku9 As DataColumn
        
        Private columnKashikataHasseiGaku9 As DataColumn
        
        Private columnHasseiGaku9 As DataColumn
        
        Private columnZandaka9 As DataColumn
        
        Private columnKoteihi9 As DataColumn
        
        Private columnHendohi9 As DataColumn
        
        Private columnKoteihiRuikei9 As DataColumn
        
        Private columnHendohiRuikei9 As DataColumn
        
        ''' <summary>
        ''' Names such as Zandaka1 and Zandaka10 are distinct strings. The lookup matches whole
        ''' names, so Zandaka1 never binds the column for period 10, and the reverse never happens
        ''' either.
        ''' </summary>
        Private columnKarikataHasseiGaku10 As DataColumn
        
        Private columnKashikataHasseiGaku10 As DataColumn
        
        Private columnHasseiGaku10 As DataColumn
        
        Private columnZandaka10 As DataColumn
        
        Private columnKoteihi10 As DataColumn
        
        Private columnHendohi10 As DataColumn
        
        Private columnKoteihiRuikei10 As DataColumn
        
        Private columnHendohiRuikei10 As DataColumn
        
        Private columnKarikataHasseiGaku11 As DataColumn
        
        Private columnKashikataHasseiGaku11 As DataColumn
        
        Private columnHasseiGaku11 As DataColumn
        
        Private columnZandaka11 As DataColumn
        
        Private columnKoteihi11 As DataColumn
        
        Private columnHendohi11 As DataColumn
        
        Private columnKoteihiRuikei11 As DataColumn
        
        Private columnHendohiRuikei11 As DataColumn
        
        ''' <summary>
        ''' Period 12 begins at field 89 of the unsuffixed set. Zandaka12 is therefore field 92.
        ''' </summary>
        Private columnKarikataHasseiGaku12 As DataColumn
        
        Private columnKashikataHasseiGaku12 As DataColumn
        
        Private columnHasseiGaku12 As DataColumn
        
        Private columnZandaka12 As DataColumn
        
        Private columnKoteihi12 As DataColumn
        
        Private columnHendohi12 As DataColumn
        
        Private columnKoteihiRuikei12 As DataColumn
        
        Private columnHendohiRuikei12 As DataColumn
        
        Private columnKarikataHasseiGaku13 As DataColumn
        
        Private columnKashikataHasseiGaku13 As DataColumn
        
        Private columnHasseiGaku13 As DataColumn
        
        Private columnZandaka13 As DataColumn
        
        Private columnKoteihi13 As DataColumn
        
        Private columnHendohi13 As DataColumn
        
        Private columnKoteihiRuikei13 As DataColumn
        
        ''' <summary>
        ''' HendohiRuikei13 is field 104 of the unsuffixed set, field 208 across both sets and the
        ''' 223rd field in total.
        ''' </summary>
        Private columnHendohiRuikei13 As DataColumn
        
        ''' <summary>
        ''' Binds every cached field to the column of the same name in this table's Columns
        ''' collection. It only looks columns up; it adds, removes and checks nothing, so the
        ''' columns must already exist when it runs. The fields hold references and do not follow
        ''' later changes to the collection. Whenever the table's columns are recreated, this must
        ''' run again, or the fields keep pointing at columns that no longer belong to the table.
        ''' Each assignment is independent, so their order does not affect the result.
        ''' </summary>
        Friend Overloads Sub InitVars()
            ' The string, not the field name, is the link to the schema. DataColumnCollection
            ' returns Nothing for a name it does not contain, so a misspelled or renamed column
            ' does not fail here. The field silently stays Nothing, and the failure shows up only
            ' later, when something reads the column through that field. Renaming a column
            ' therefore means changing this string as well as the schema. Renaming the field
            ' changes nothing in the table.
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            ' MyBase reaches DataTable's own Columns property directly. A member named Columns
            ' declared in this class would therefore not be used by these lookups.
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            ' The name lookup ignores letter case unless the table holds two columns whose names
            ' differ only by case. A schema column spelled kamokucode would therefore still bind
            ' here.
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            ' The indexer returns Nothing instead of throwing. A call made while the table has no
            ' columns at all still runs to the end and leaves all 223 fields Nothing.
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            ' A DataColumnCollection cannot hold two columns with the same name, so each string
            ' here matches at most one column.
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            ' Each line only reads the collection and writes one field. Running InitVars again
            ' over unchanged columns rebinds every field to the same object and leaves the result
            ' as it was.
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
            Me.columnTotalHyoKbn = MyBase.Columns("TotalHyoKbn")
            Me.columnTotalLevelKbn = MyBase.Columns("TotalLevelKbn")
            Me.columnTotalSeifuKbn = MyBase.Columns("TotalSeifuKbn")
            ' This is the 14th and last per-row assignment. KishuZandaka follows as assignment 15,
            ' before any period group.
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            ' KishuZandaka is bound on its own. It is the only column here that is neither one of
            ' the fourteen per-row columns above nor part of a numbered period group below.
            Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
            ' This is period 1 of the KessanNashi set. Each period is bound as a block of eight,
            ' in the same order as the field declarations. The lookup does not depend on that
            ' order, but keeping it parallel to the declarations makes a skipped or duplicated
            ' name easy to see. With 13 periods this block runs for 104 assignments, ending at
            ' HendohiRuikei13KessanNashi.
            Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
            ' Assignment numbers in this block are 15 plus the field index in the KessanNashi set.
            ' KashikataHasseiGaku1KessanNashi is field 2, so it is assignment 17.
            Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = MyBase.Columns("HasseiGaku1KessanNashi")
            Me.columnZandaka1KessanNashi = MyBase.Columns("Zandaka1KessanNashi")
            Me.columnKoteihi1KessanNashi = MyBase.Columns("Koteihi1KessanNashi")
            Me.columnHendohi1KessanNashi = MyBase.Columns("Hendohi1KessanNashi")
            Me.columnKoteihiRuikei1KessanNashi = MyBase.Columns("KoteihiRuikei1KessanNashi")
            Me.columnHendohiRuikei1KessanNashi = MyBase.Columns("HendohiRuikei1KessanNashi")
            ' Period 2 of the KessanNashi set begins at assignment 15 + 9 = 24.
            Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = MyBase.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = MyBase.Columns("Zandaka2KessanNashi")
            Me.columnKoteihi2KessanNashi = MyBase.Columns("Koteihi2KessanNashi")
            Me.columnHendohi2KessanNashi = MyBase.Columns("Hendohi2KessanNashi")
            Me.columnKoteihiRuikei2KessanNashi = MyBase.Columns("KoteihiRuikei2KessanNashi")
            Me.columnHendohiRuikei2KessanNashi = MyBase.Columns("HendohiRuikei2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = MyBase.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = MyBase.Columns("Zandaka3KessanNashi")
            Me.columnKoteihi3KessanNashi = MyBase.Columns("Koteihi3KessanNashi")
            Me.columnHendohi3KessanNashi = MyBase.Columns("Hendohi3KessanNashi")
            Me.columnKoteihiRuikei3KessanNashi = MyBase.Columns("KoteihiRuikei3KessanNashi")
            Me.columnHendohiRuikei3KessanNashi = MyBase.Columns("HendohiRuikei3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = MyBase.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = MyBase.Columns("Zandaka4KessanNashi")
            Me.columnKoteihi4KessanNashi = MyBase.Columns("Koteihi4KessanNashi")
            Me.columnHendohi4KessanNashi = MyBase.Columns("Hendohi4KessanNashi")
            Me.columnKoteihiRuikei4KessanNashi = MyBase.Columns("KoteihiRuikei4KessanNashi")
            Me.columnHendohiRuikei4KessanNashi = MyBase.Columns("HendohiRuikei4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = MyBase.Columns("HasseiGaku5KessanNashi")
            ' Worked example: Zandaka5KessanNashi is field 36 of its set, so it is assignment 15 +
            ' 36 = 51.
            Me.columnZandaka5KessanNashi = MyBase.Columns("Zandaka5KessanNashi")
            Me.columnKoteihi5KessanNashi = MyBase.Columns("Koteihi5KessanNashi")
            Me.columnHendohi5KessanNashi = MyBase.Columns("Hendohi5KessanNashi")
            Me.columnKoteihiRuikei5KessanNashi = MyBase.Columns("KoteihiRuikei5KessanNashi")
            Me.columnHendohiRuikei5KessanNashi = MyBase.Columns("HendohiRuikei5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = MyBase.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = MyBase.Columns("Zandaka6KessanNashi")
            Me.columnKoteihi6KessanNashi = MyBase.Columns("Koteihi6KessanNashi")
            Me.columnHendohi6KessanNashi = MyBase.Columns("Hendohi6KessanNashi")
            Me.columnKoteihiRuikei6KessanNashi = MyBase.Columns("KoteihiRuikei6KessanNashi")
            Me.columnHendohiRuikei6KessanNashi = MyBase.Columns("HendohiRuikei6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = MyBase.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = MyBase.Columns("Zandaka7KessanNashi")
            Me.columnKoteihi7KessanNashi = MyBase.Columns("Koteihi7KessanNashi")
            Me.columnHendohi7KessanNashi = MyBase.Columns("Hendohi7KessanNashi")
            Me.columnKoteihiRuikei7KessanNashi = MyBase.Columns("KoteihiRuikei7KessanNashi")
            Me.columnHendohiRuikei7KessanNashi = MyBase.Columns("HendohiRuikei7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = MyBase.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = MyBase.Columns("Zandaka8KessanNashi")
            Me.columnKoteihi8KessanNashi = MyBase.Columns("Koteihi8KessanNashi")
            Me.columnHendohi8KessanNashi = MyBase.Columns("Hendohi8KessanNashi")
            Me.columnKoteihiRuikei8KessanNashi = MyBase.Columns("KoteihiRuikei8KessanNashi")
            Me.columnHendohiRuikei8KessanNashi = MyBase.Columns("HendohiRuikei8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = MyBase.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = MyBase.Columns("Zandaka9KessanNashi")
            Me.columnKoteihi9KessanNashi = MyBase.Columns("Koteihi9KessanNashi")
            Me.columnHendohi9KessanNashi = MyBase.Columns("Hendohi9KessanNashi")
            Me.columnKoteihiRuikei9KessanNashi = MyBase.Columns("KoteihiRuikei9KessanNashi")
            Me.columnHendohiRuikei9KessanNashi = MyBase.Columns("HendohiRuikei9KessanNashi")
            ' Period 10 begins at assignment 15 + 73 = 88. The two-digit period number appears in
            ' both the field name and the string.
            Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = MyBase.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = MyBase.Columns("Zandaka10KessanNashi")
            Me.columnKoteihi10KessanNashi = MyBase.Columns("Koteihi10KessanNashi")
            Me.columnHendohi10KessanNashi = MyBase.Columns("Hendohi10KessanNashi")
            Me.columnKoteihiRuikei10KessanNashi = MyBase.Columns("KoteihiRuikei10KessanNashi")
            Me.columnHendohiRuikei10KessanNashi = MyBase.Columns("HendohiRuikei10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = MyBase.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = MyBase.Columns("Zandaka11KessanNashi")
            Me.columnKoteihi11KessanNashi = MyBase.Columns("Koteihi11KessanNashi")
            Me.columnHendohi11KessanNashi = MyBase.Columns("Hendohi11KessanNashi")
            Me.columnKoteihiRuikei11KessanNashi = MyBase.Columns("KoteihiRuikei11KessanNashi")
            Me.columnHendohiRuikei11KessanNashi = MyBase.Columns("HendohiRuikei11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = MyBase.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = MyBase.Columns("Zandaka12KessanNashi")
            Me.columnKoteihi12KessanNashi = MyBase.Columns("Koteihi12KessanNashi")
            Me.columnHendohi12KessanNashi = MyBase.Columns("Hendohi12KessanNashi")
            Me.columnKoteihiRuikei12KessanNashi = MyBase.Columns("KoteihiRuikei12KessanNashi")
            Me.columnHendohiRuikei12KessanNashi = MyBase.Columns("HendohiRuikei12KessanNashi")
            ' Period 13 of the KessanNashi set runs from assignment 15 + 97 = 112 to assignment
            ' 119.
            Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = MyBase.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = MyBase.Columns("Zandaka13KessanNashi")
            Me.columnKoteihi13KessanNashi = MyBase.Columns("Koteihi13KessanNashi")
            Me.columnHendohi13KessanNashi = MyBase.Columns("Hendohi13KessanNashi")
            Me.columnKoteihiRuikei13KessanNashi = MyBase.Columns("KoteihiRuikei13KessanNashi")
            ' This is assignment 119, the last of the KessanNashi set. The unsuffixed set starts
            ' at assignment 120.
            Me.columnHendohiRuikei13KessanNashi = MyBase.Columns("HendohiRuikei13KessanNashi")
            ' This is period 1 of the unsuffixed set, with the same eight names and the same 13
            ' periods as the block above: another 104 assignments. A column bound here and its
            ' KessanNashi counterpart are separate columns. Nothing in this code derives one from
            ' the other, so each must be filled on its own.
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            ' Assignment numbers in this block are 119 plus the field index in the unsuffixed set.
            ' KashikataHasseiGaku1 is field 2, so it is assignment 121.
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
            Me.columnZandaka1 = MyBase.Columns("Zandaka1")
            Me.columnKoteihi1 = MyBase.Columns("Koteihi1")
            Me.columnHendohi1 = MyBase.Columns("Hendohi1")
            Me.columnKoteihiRuikei1 = MyBase.Columns("KoteihiRuikei1")
            Me.columnHendohiRuikei1 = MyBase.Columns("HendohiRuikei1")
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
            ' Zandaka2 is figure 4 of period 2, which is field 8 + 4 = 12, so it is assignment 119
            ' + 12 = 131.
            Me.columnZandaka2 = MyBase.Columns("Zandaka2")
            Me.columnKoteihi2 = MyBase.Columns("Koteihi2")
            Me.columnHendohi2 = MyBase.Columns("Hendohi2")
            Me.columnKoteihiRuikei2 = MyBase.Columns("KoteihiRuikei2")
            Me.columnHendohiRuikei2 = MyBase.Columns("HendohiRuikei2")
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
            Me.columnZandaka3 = MyBase.Columns("Zandaka3")
            Me.columnKoteihi3 = MyBase.Columns("Koteihi3")
            Me.columnHendohi3 = MyBase.Columns("Hendohi3")
            Me.columnKoteihiRuikei3 = MyBase.Columns("KoteihiRuikei3")
            Me.columnHendohiRuikei3 = MyBase.Columns("HendohiRuikei3")
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
            Me.columnZandaka4 = MyBase.Columns("Zandaka4")
            Me.columnKoteihi4 = MyBase.Columns("Koteihi4")
            Me.columnHendohi4 = MyBase.Columns("Hendohi4")
            Me.columnKoteihiRuikei4 = MyBase.Columns("KoteihiRuikei4")
            Me.columnHendohiRuikei4 = MyBase.Columns("HendohiRuikei4")
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
            ' Zandaka5 is field 36 of the unsuffixed set and assignment 155. That is exactly 104
            ' after its KessanNashi counterpart at assignment 51.
            Me.columnZandaka5 = MyBase.Columns("Zandaka5")
            Me.columnKoteihi5 = MyBase.Columns("Koteihi5")
            Me.columnHendohi5 = MyBase.Columns("Hendohi5")
            Me.columnKoteihiRuikei5 = MyBase.Columns("KoteihiRuikei5")
            Me.columnHendohiRuikei5 = MyBase.Columns("HendohiRuikei5")
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
            Me.columnZandaka6 = MyBase.Columns("Zandaka6")
            Me.columnKoteihi6 = MyBase.Columns("Koteihi6")
            Me.columnHendohi6 = MyBase.Columns("Hendohi6")
            Me.columnKoteihiRuikei6 = MyBase.Columns("KoteihiRuikei6")
            Me.columnHendohiRuikei6 = MyBase.Columns("HendohiRuikei6")
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
            Me.columnZandaka7 = MyBase.Columns("Zandaka7")
            Me.columnKoteihi7 = MyBase.Columns("Koteihi7")
            Me.columnHendohi7 = MyBase.Columns("Hendohi7")
            Me.columnKoteihiRuikei7 = MyBase.Columns("KoteihiRuikei7")
            Me.columnHendohiRuikei7 = MyBase.Columns("HendohiRuikei7")
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
            ' Zandaka8 is field 7 × 8 + 4 = 60, so it is assignment 119 + 60 = 179.
            Me.columnZandaka8 = MyBase.Columns("Zandaka8")
            Me.columnKoteihi8 = MyBase.Columns("Koteihi8")
            Me.columnHendohi8 = MyBase.Columns("Hendohi8")
            Me.columnKoteihiRuikei8 = MyBase.Columns("KoteihiRuikei8")
            Me.columnHendohiRuikei8 = MyBase.Columns("HendohiRuikei8")
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
            Me.columnZandaka9 = MyBase.Columns("Zandaka9")
            Me.columnKoteihi9 = MyBase.Columns("Koteihi9")
            Me.columnHendohi9 = MyBase.Columns("Hendohi9")
            Me.columnKoteihiRuikei9 = MyBase.Columns("KoteihiRuikei9")
            Me.columnHendohiRuikei9 = MyBase.Columns("HendohiRuikei9")
            ' Period 10 of the unsuffixed set begins at assignment 119 + 73 = 192.
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
            Me.columnZandaka10 = MyBase.Columns("Zandaka10")
            Me.columnKoteihi10 = MyBase.Columns("Koteihi10")
            Me.columnHendohi10 = MyBase.Columns("Hendohi10")
            Me.columnKoteihiRuikei10 = MyBase.Columns("KoteihiRuikei10")
            Me.columnHendohiRuikei10 = MyBase.Columns("HendohiRuikei10")
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
            Me.columnZandaka11 = MyBase.Columns("Zandaka11")
            Me.columnKoteihi11 = MyBase.Columns("Koteihi11")
            Me.columnHendohi11 = MyBase.Columns("Hendohi11")
            Me.columnKoteihiRuikei11 = MyBase.Columns("KoteihiRuikei11")
            Me.columnHendohiRuikei11 = MyBase.Columns("HendohiRuikei11")
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
            Me.columnZandaka12 = MyBase.Columns("Zandaka12")
            Me.columnKoteihi12 = MyBase.Columns("Koteihi12")
            Me.columnHendohi12 = MyBase.Columns("Hendohi12")
            Me.columnKoteihiRuikei12 = MyBase.Columns("KoteihiRuikei12")
            Me.columnHendohiRuikei12 = MyBase.Columns("HendohiRuikei12")
            ' Period 13 of the unsuffixed set begins at assignment 119 + 97 = 216 and ends at 223.
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
            Me.columnKoteihi13 = MyBase.Columns("Koteihi13")
            Me.columnHendohi13 = MyBase.Columns("Hendohi13")
            ' KoteihiRuikei13 is field 103 of the unsuffixed set and assignment 222. One
            ' assignment follows it.
            Me.columnKoteihiRuikei13 = MyBase.Columns("KoteihiRuikei13")
            ' This is the last of 223 assignments: 15 period-free columns plus 2 sets × 13 periods
            ' × 8 figures = 208. If the table's column count differs from 223, either some columns
            ' are not bound by this method or some fields are left as Nothing.
            Me.columnHendohiRuikei13 = MyBase.Columns("HendohiRuikei13")
        End Sub
        
    End Class
    
End Class
