' Defines a strongly typed DataTable, nested inside a DataSet subclass, whose rows hold 100
' columns. They are seventeen identifying and classifying values, two leading decimal amounts,
' thirteen repeated groups of six decimal amounts numbered 1 to 13, and three trailing version and
' update-tracking values. Each column is cached in a private field, and InitVars fills those
' fields from the base column collection by name, so it must run whenever the table's column set
' is created or copied. New rows enter through AddC_ZaiProjectGokeiZandakaRow, which packs its
' arguments into the row's ItemArray by position, so parameter order, array order and column order
' must all agree. Clone and CreateInstance work together so that copies keep this typed class and
' their own cached columns, and GetEnumerator lets For Each walk the rows directly.
Option Strict Off
Option Explicit On

Partial Public Class CZaiProjectGokeiZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiProjectGokeiZandakaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached reference to the JimushoID column. Like every column field in this class, it
        ''' stays Nothing until InitVars runs and afterwards refers to this table's own DataColumn,
        ''' so code that reads these fields before InitVars gets Nothing rather than a column.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnBumonNaibuID As Global.System.Data.DataColumn

        Private columnBumonCode As Global.System.Data.DataColumn

        Private columnBumonName As Global.System.Data.DataColumn

        Private columnKamokuKbn As Global.System.Data.DataColumn

        Private columnGokeiNaibuID As Global.System.Data.DataColumn

        Private columnGokeiCode As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column that sits beside the Integer GokeiCode column. The add method takes the
        ''' two as separate arguments, and nothing in this class keeps their values consistent with
        ''' each other.
        ''' </summary>
        Private columnGokeiCodeChar As Global.System.Data.DataColumn

        Private columnGokeiHyojiName As Global.System.Data.DataColumn

        Private columnYosoKbn As Global.System.Data.DataColumn

        Private columnKariKashiKbn As Global.System.Data.DataColumn

        Private columnHyoKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' LevelKbn is typed Integer in the add method, while the other Kbn columns are passed as
        ''' String, so callers must not treat all Kbn values alike.
        ''' </summary>
        Private columnLevelKbn As Global.System.Data.DataColumn

        Private columnSeifuKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Integer column, like NaibuID, BumonNaibuID and GokeiNaibuID. As a value-type parameter
        ''' in the add method it can never be passed as Nothing.
        ''' </summary>
        Private columnShukeisakiNaibuID As Global.System.Data.DataColumn

        Private columnKiKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' The first of two decimal columns between the identifying fields and the numbered groups.
        ''' It sits at ItemArray position 17, and HaifuKishuZandaka follows at position 18.
        ''' </summary>
        Private columnKishuZandaka As Global.System.Data.DataColumn

        Private columnHaifuKishuZandaka As Global.System.Data.DataColumn

        ''' <summary>
        ''' Start of the numbered groups. For each n from 1 to 13 there are six decimal columns in
        ''' the fixed order KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka,
        ''' HaifuHasseiGaku, HaifuRuikeiGaku, and group n starts at ItemArray position 19 + 6 × (n −
        ''' 1), so group 1 spans positions 19 to 24.
        ''' </summary>
        Private columnKarikataHasseiGaku1 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku1 As Global.System.Data.DataColumn

        Private columnHasseiGaku1 As Global.System.Data.DataColumn

        Private columnZandaka1 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku1 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku1 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku2 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku2 As Global.System.Data.DataColumn

        Private columnHasseiGaku2 As Global.System.Data.DataColumn

        Private columnZandaka2 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku2 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku2 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku3 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku3 As Global.System.Data.DataColumn

        Private columnHasseiGaku3 As Global.System.Data.DataColumn

        Private columnZandaka3 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku3 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku3 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku4 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku4 As Global.System.Data.DataColumn

        Private columnHasseiGaku4 As Global.System.Data.DataColumn

        Private columnZandaka4 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku4 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku4 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku5 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku5 As Global.System.Data.DataColumn

        Private columnHasseiGaku5 As Global.System.Data.DataColumn

        Private columnZandaka5 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku5 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku5 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku6 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku6 As Global.System.Data.DataColumn

        Private columnHasseiGaku6 As Global.System.Data.DataColumn

        Private columnZandaka6 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku6 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku6 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Group 7 begins at position 55, since 19 + 6 × 6 = 55. Adding or removing a column in any
        ''' earlier group would shift every later position and misalign the positional array in the
        ''' add method.
        ''' </summary>
        Private columnKarikataHasseiGaku7 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku7 As Global.System.Data.DataColumn

        Private columnHasseiGaku7 As Global.System.Data.DataColumn

        Private columnZandaka7 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku7 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku7 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku8 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku8 As Global.System.Data.DataColumn

        Private columnHasseiGaku8 As Global.System.Data.DataColumn

        Private columnZandaka8 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku8 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku8 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku9 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku9 As Global.System.Data.DataColumn

        Private columnHasseiGaku9 As Global.System.Data.DataColumn

        Private columnZandaka9 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku9 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku9 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku10 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku10 As Global.System.Data.DataColumn

        Private columnHasseiGaku10 As Global.System.Data.DataColumn

        Private columnZandaka10 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku10 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku10 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku11 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku11 As Global.System.Data.DataColumn

        Private columnHasseiGaku11 As Global.System.Data.DataColumn

        Private columnZandaka11 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku11 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku11 As Global.System.Data.DataColumn

        Private columnKarikataHasseiGaku12 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku12 As Global.System.Data.DataColumn

        Private columnHasseiGaku12 As Global.System.Data.DataColumn

        Private columnZandaka12 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku12 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku12 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Group 13 is the last repeated group and occupies positions 91 to 96, since 19 + 6 × 12 =
        ''' 91.
        ''' </summary>
        Private columnKarikataHasseiGaku13 As Global.System.Data.DataColumn

        Private columnKashikataHasseiGaku13 As Global.System.Data.DataColumn

        Private columnHasseiGaku13 As Global.System.Data.DataColumn

        Private columnZandaka13 As Global.System.Data.DataColumn

        Private columnHaifuHasseiGaku13 As Global.System.Data.DataColumn

        Private columnHaifuRuikeiGaku13 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Position 97 and the only Byte() column. Being a reference type, it is the one non-String
        ''' argument of the add method that a caller can pass as Nothing.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Position 99, the last of the 100 columns, numbered 0 through 99 in ItemArray order.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds a detached row, fills all 100 columns in one positional assignment, appends the
        ''' row to this table and returns it. Every Integer, Decimal and Date parameter is a value
        ''' type, so each row added this way gets a concrete value in those columns, for example 0
        ''' when the caller passes 0, never a missing value.
        ''' </summary>
        Public Function AddC_ZaiProjectGokeiZandakaRow( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal BumonNaibuID As Integer, _
                    ByVal BumonCode As String, _
                    ByVal BumonName As String, _
                    ByVal KamokuKbn As String, _
                    ByVal GokeiNaibuID As Integer, _
                    ByVal GokeiCode As Integer, _
                    ByVal GokeiCodeChar As String, _
                    ByVal GokeiHyojiName As String, _
                    ByVal YosoKbn As String, _
                    ByVal KariKashiKbn As String, _
                    ByVal HyoKbn As String, _
                    ByVal LevelKbn As Integer, _
                    ByVal SeifuKbn As String, _
                    ByVal ShukeisakiNaibuID As Integer, _
                    ByVal KiKbn As String, _
                    ByVal KishuZandaka As Decimal, _
                    ByVal HaifuKishuZandaka As Decimal, _
                    ByVal KarikataHasseiGaku1 As Decimal, _
                    ByVal KashikataHasseiGaku1 As Decimal, _
                    ByVal HasseiGaku1 As Decimal, _
                    ByVal Zandaka1 As Decimal, _
                    ByVal HaifuHasseiGaku1 As Decimal, _
                    ByVal HaifuRuikeiGaku1 As Decimal, _
                    ByVal KarikataHasseiGaku2 As Decimal, _
                    ByVal KashikataHasseiGaku2 As Decimal, _
                    ByVal HasseiGaku2 As Decimal, _
                    ByVal Zandaka2 As Decimal, _
                    ByVal HaifuHasseiGaku2 As Decimal, _
                    ByVal HaifuRuikeiGaku2 As Decimal, _
                    ByVal KarikataHasseiGaku3 As Decimal, _
                    ByVal KashikataHasseiGaku3 As Decimal, _
                    ByVal HasseiGaku3 As Decimal, _
                    ByVal Zandaka3 As Decimal, _
                    ByVal HaifuHasseiGaku3 As Decimal, _
                    ByVal HaifuRuikeiGaku3 As Decimal, _
                    ByVal KarikataHasseiGaku4 As Decimal, _
                    ByVal KashikataHasseiGaku4 As Decimal, _
                    ByVal HasseiGaku4 As Decimal, _
                    ByVal Zandaka4 As Decimal, _
                    ByVal HaifuHasseiGaku4 As Decimal, _
                    ByVal HaifuRuikeiGaku4 As Decimal, _
                    ByVal KarikataHasseiGaku5 As Decimal, _
                    ByVal KashikataHasseiGaku5 As Decimal, _
                    ByVal HasseiGaku5 As Decimal, _
                    ByVal Zandaka5 As Decimal, _
                    ByVal HaifuHasseiGaku5 As Decimal, _
                    ByVal HaifuRuikeiGaku5 As Decimal, _
                    ByVal KarikataHasseiGaku6 As Decimal, _
                    ByVal KashikataHasseiGaku6 As Decimal, _
                    ByVal HasseiGaku6 As Decimal, _
                    ByVal Zandaka6 As Decimal, _
                    ByVal HaifuHasseiGaku6 As Decimal, _
                    ByVal HaifuRuikeiGaku6 As Decimal, _
                    ByVal KarikataHasseiGaku7 As Decimal, _
                    ByVal KashikataHasseiGaku7 As Decimal, _
                    ByVal HasseiGaku7 As Decimal, _
                    ByVal Zandaka7 As Decimal, _
                    ByVal HaifuHasseiGaku7 As Decimal, _
                    ByVal HaifuRuikeiGaku7 As Decimal, _
                    ByVal KarikataHasseiGaku8 As Decimal, _
                    ByVal KashikataHasseiGaku8 As Decimal, _
                    ByVal HasseiGaku8 As Decimal, _
                    ByVal Zandaka8 As Decimal, _
                    ByVal HaifuHasseiGaku8 As Decimal, _
                    ByVal HaifuRuikeiGaku8 As Decimal, _
                    ByVal KarikataHasseiGaku9 As Decimal, _
                    ByVal KashikataHasseiGaku9 As Decimal, _
                    ByVal HasseiGaku9 As Decimal, _
                    ByVal Zandaka9 As Decimal, _
                    ByVal HaifuHasseiGaku9 As Decimal, _
                    ByVal HaifuRuikeiGaku9 As Decimal, _
                    ByVal KarikataHasseiGaku10 As Decimal, _
                    ByVal KashikataHasseiGaku10 As Decimal, _
                    ByVal HasseiGaku10 As Decimal, _
                    ByVal Zandaka10 As Decimal, _
                    ByVal HaifuHasseiGaku10 As Decimal, _
                    ByVal HaifuRuikeiGaku10 As Decimal, _
                    ByVal KarikataHasseiGaku11 As Decimal, _
                    ByVal KashikataHasseiGaku11 As Decimal, _
                    ByVal HasseiGaku11 As Decimal, _
                    ByVal Zandaka11 As Decimal, _
                    ByVal HaifuHasseiGaku11 As Decimal, _
                    ByVal HaifuRuikeiGaku11 As Decimal, _
                    ByVal KarikataHasseiGaku12 As Decimal, _
                    ByVal KashikataHasseiGaku12 As Decimal, _
                    ByVal HasseiGaku12 As Decimal, _
                    ByVal Zandaka12 As Decimal, _
                    ByVal HaifuHasseiGaku12 As Decimal, _
                    ByVal HaifuRuikeiGaku12 As Decimal, _
                    ByVal KarikataHasseiGaku13 As Decimal, _
                    ByVal KashikataHasseiGaku13 As Decimal, _
                    ByVal HasseiGaku13 As Decimal, _
                    ByVal Zandaka13 As Decimal, _
                    ByVal HaifuHasseiGaku13 As Decimal, _
                    ByVal HaifuRuikeiGaku13 As Decimal, _
                    ByVal RowVersion As Byte(), _
                    ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) As C_ZaiProjectGokeiZandakaRow
            ' NewRow creates a row with this table's schema without adding it. The CType cast
            ' expects the row to be of the typed row class and throws InvalidCastException if it
            ' is not.
            Dim rowC_ZaiProjectGokeiZandakaRow As C_ZaiProjectGokeiZandakaRow = CType(Me.NewRow, C_ZaiProjectGokeiZandakaRow)
            ' Array order is the column order: element 0 goes to the first column, element 1 to
            ' the second, and so on. For example, Zandaka3 is element 34, because group 3 starts
            ' at 19 + 6 × 2 = 31 and Zandaka is fourth in its group (31 + 3). Swapping two Decimal
            ' elements here would store each amount in the other's column without any error being
            ' raised.
            Dim columnValuesArray() As Object = New Object() {JimushoID, _
                        NaibuID, _
                        BumonNaibuID, _
                        BumonCode, _
                        BumonName, _
                        KamokuKbn, _
                        GokeiNaibuID, _
                        GokeiCode, _
                        GokeiCodeChar, _
                        GokeiHyojiName, _
                        YosoKbn, _
                        KariKashiKbn, _
                        HyoKbn, _
                        LevelKbn, _
                        SeifuKbn, _
                        ShukeisakiNaibuID, _
                        KiKbn, _
                        KishuZandaka, _
                        HaifuKishuZandaka, _
                        KarikataHasseiGaku1, _
                        KashikataHasseiGaku1, _
                        HasseiGaku1, _
                        Zandaka1, _
                        HaifuHasseiGaku1, _
                        HaifuRuikeiGaku1, _
                        KarikataHasseiGaku2, _
                        KashikataHasseiGaku2, _
                        HasseiGaku2, _
                        Zandaka2, _
                        HaifuHasseiGaku2, _
                        HaifuRuikeiGaku2, _
                        KarikataHasseiGaku3, _
                        KashikataHasseiGaku3, _
                        HasseiGaku3, _
                        Zandaka3, _
                        HaifuHasseiGaku3, _
                        HaifuRuikeiGaku3, _
                        KarikataHasseiGaku4, _
                        KashikataHasseiGaku4, _
                        HasseiGaku4, _
                        Zandaka4, _
                        HaifuHasseiGaku4, _
                        HaifuRuikeiGaku4, _
                        KarikataHasseiGaku5, _
                        KashikataHasseiGaku5, _
                        HasseiGaku5, _
                        Zandaka5, _
                        HaifuHasseiGaku5, _
                        HaifuRuikeiGaku5, _
                        KarikataHasseiGaku6, _
                        KashikataHasseiGaku6, _
                        HasseiGaku6, _
                        Zandaka6, _
                        HaifuHasseiGaku6, _
                        HaifuRuikeiGaku6, _
                        KarikataHasseiGaku7, _
                        KashikataHasseiGaku7, _
                        HasseiGaku7, _
                        Zandaka7, _
                        HaifuHasseiGaku7, _
                        HaifuRuikeiGaku7, _
                        KarikataHasseiGaku8, _
                        KashikataHasseiGaku8, _
                        HasseiGaku8, _
                        Zandaka8, _
                        HaifuHasseiGaku8, _
                        HaifuRuikeiGaku8, _
                        KarikataHasseiGaku9, _
                        KashikataHasseiGaku9, _
                        HasseiGaku9, _
                        Zandaka9, _
                        HaifuHasseiGaku9, _
                        HaifuRuikeiGaku9, _
                        KarikataHasseiGaku10, _
                        KashikataHasseiGaku10, _
                        HasseiGaku10, _
                        Zandaka10, _
                        HaifuHasseiGaku10, _
                        HaifuRuikeiGaku10, _
                        KarikataHasseiGaku11, _
                        KashikataHasseiGaku11, _
                        HasseiGaku11, _
                        Zandaka11, _
                        HaifuHasseiGaku11, _
                        HaifuRuikeiGaku11, _
                        KarikataHasseiGaku12, _
                        KashikataHasseiGaku12, _
                        HasseiGaku12, _
                        Zandaka12, _
                        HaifuHasseiGaku12, _
                        HaifuRuikeiGaku12, _
                        KarikataHasseiGaku13, _
                        KashikataHasseiGaku13, _
                        HasseiGaku13, _
                        Zandaka13, _
                        HaifuHasseiGaku13, _
                        HaifuRuikeiGaku13, _
                        RowVersion, _
                        LastUpdateUserID, _
                        LastUpdateTime}
            ' Assigning ItemArray sets every column in one step while the row is still detached. A
            ' value that cannot be converted to its column's type throws here, before the table is
            ' touched.
            rowC_ZaiProjectGokeiZandakaRow.ItemArray = columnValuesArray
            ' The row joins the table only now, so any constraint the table carries is checked
            ' against the finished row, and a failure leaves the table without it. On success the
            ' row is appended at the end of Rows with RowState Added.
            Me.Rows.Add(rowC_ZaiProjectGokeiZandakaRow)
            ' Returns the same instance that was added, so later edits made through the returned
            ' row change the row stored in the table.
            Return rowC_ZaiProjectGokeiZandakaRow
        End Function

        ''' <summary>
        ''' Hands out the row collection's own enumerator, so For Each over the table yields the
        ''' DataRow objects in collection order. Adding or removing rows during such a loop
        ''' invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema, not the rows, and returns a table of this typed class whose cached
        ''' column fields point at the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains the new table through CreateInstance, which is why this cast
            ' to the typed class succeeds. The copied columns are new objects belonging to the
            ' clone.
            Dim cln As C_ZaiProjectGokeiZandakaDataTable = CType(MyBase.Clone, C_ZaiProjectGokeiZandakaDataTable)
            ' Without this call, the clone's column fields would not refer to the clone's own
            ' columns. InitVars re-binds them by name to the copied columns.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh table of the same kind, as in Clone
        ''' above. Returning the typed class keeps copies typed, and the cast in Clone depends on
        ''' it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiProjectGokeiZandakaDataTable
        End Function

        ''' <summary>
        ''' Re-binds all 100 cached column fields to the columns currently in the base collection.
        ''' It must run after the columns exist and again whenever a table obtains a new set of
        ''' columns, as Clone does; the order of the assignments does not matter.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) returns Nothing rather than throwing when no column has that name. A
            ' missing or renamed column therefore leaves its field Nothing here without error, and
            ' the problem shows up only where that field is later used.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
            Me.columnGokeiCode = MyBase.Columns("GokeiCode")
            Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnLevelKbn = MyBase.Columns("LevelKbn")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            ' The two leading decimal columns are bound by name, so unlike the add method, nothing
            ' here depends on them being at positions 17 and 18.
            Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
            Me.columnHaifuKishuZandaka = MyBase.Columns("HaifuKishuZandaka")
            ' The lookups follow the same group order as the fields and the add method, but each
            ' field is matched by name, so reordering these lines would not change the result.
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
            ' Group 13 is bound last among the numbered groups. A fourteenth group would need a
            ' new field, a line here and six new arguments and array elements in the add method,
            ' all kept in step.
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
            Me.columnHaifuHasseiGaku13 = MyBase.Columns("HaifuHasseiGaku13")
            Me.columnHaifuRuikeiGaku13 = MyBase.Columns("HaifuRuikeiGaku13")
            ' The three trailing columns complete the 100 lookups. Their names must match the
            ' schema exactly, as with every other lookup, or the field stays Nothing.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

    End Class

End Class
