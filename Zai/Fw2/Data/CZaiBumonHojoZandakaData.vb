' Defines a DataSet subclass whose nested DataTable holds rows identified by three integer IDs,
' with nine identification and label columns followed by two sets of thirteen numbered groups of
' four Decimal amounts, 113 columns in all. The table keeps a private DataColumn reference for
' each column, and InitVars fills these by looking each column up by name in the base Columns
' collection. Clone runs InitVars on the copy so the copy's fields point at the copy's own
' columns. Rows come in either as prebuilt rows or through the long Add overload, which fills a
' new row by position through ItemArray; that overload depends on the schema's column order, while
' InitVars depends only on column names. Lookup by the three IDs goes through Rows.Find, which
' needs a primary key on those columns in that order.
Partial Public Class CZaiBumonHojoZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonHojoZandakaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column for BumonNaibuID, the first of the three values that
        ''' FindByBumonNaibuIDKamokuNaibuIDHojoNaibuID passes to Rows.Find. Like every column field
        ''' here, it is assigned only by InitVars, which binds it by name.
        ''' </summary>
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second value of the three-part lookup. It is an Integer in the long Add overload, so
        ''' that overload can never supply a null for it.
        ''' </summary>
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Third and last lookup value. The order BumonNaibuID, KamokuNaibuID, HojoNaibuID is also
        ''' the order of ItemArray positions 0, 1 and 2 in the long Add overload.
        ''' </summary>
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KamokuCode is passed as an Integer at ItemArray index 3, while KamokuCodeChar is a
        ''' separate String column right after it. Nothing in this class derives either one from the
        ''' other.
        ''' </summary>
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The columns from KamokuCodeChar through KariKashiKbn are all passed as String by the
        ''' long Add overload and fill ItemArray positions 4 to 8.
        ''' </summary>
        Private columnKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KamokuHyojiName and HojoHyojiName sit at ItemArray indexes 6 and 7, between the codes
        ''' and KariKashiKbn.
        ''' </summary>
        Private columnKamokuHyojiName As Global.System.Data.DataColumn
        
        Private columnHojoHyojiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KariKashiKbn is the last non-amount column, at ItemArray index 8. Every column declared
        ''' after it is passed as a Decimal.
        ''' </summary>
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Start of the first amount set: thirteen numbered groups, each holding
        ''' KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku and Zandaka with the KessanNashi
        ''' suffix, in that order. Group n begins at ItemArray index 9 + 4*(n-1), so group 1 starts
        ''' at 9 and group 13 at 57.
        ''' </summary>
        Private columnKarikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka1KessanNashi closes group 1 at ItemArray index 12, and group 2 follows directly
        ''' at index 13.
        ''' </summary>
        Private columnZandaka1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' HasseiGaku4KessanNashi sits at index 9 + 4*3 + 2 = 23. Within each of the 26 groups the
        ''' four columns keep the Karikata, Kashikata, HasseiGaku, Zandaka order.
        ''' </summary>
        Private columnHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka4KessanNashi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KarikataHasseiGaku5KessanNashi is at index 9 + 4*4 = 25. These declarations happen to
        ''' follow the ItemArray order, but ItemArray itself follows the schema's column order, not
        ''' the order of these fields.
        ''' </summary>
        Private columnKarikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka10KessanNashi is at index 9 + 4*9 + 3 = 48.
        ''' </summary>
        Private columnZandaka10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka13KessanNashi ends the first set at ItemArray index 60, so that set fills 52
        ''' positions, 9 through 60.
        ''' </summary>
        Private columnZandaka13KessanNashi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second amount set: the same four-column pattern without the KessanNashi suffix, again in
        ''' thirteen groups. Group n begins at index 61 + 4*(n-1), so KarikataHasseiGaku1 is at 61
        ''' and KarikataHasseiGaku13 at 109.
        ''' </summary>
        Private columnKarikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnZandaka1 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnZandaka2 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnZandaka3 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnZandaka4 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KashikataHasseiGaku5 is at index 61 + 4*4 + 1 = 78.
        ''' </summary>
        Private columnKashikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnZandaka5 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnZandaka6 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnZandaka7 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnZandaka8 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka9 is at index 61 + 4*8 + 3 = 96. Adding or removing a schema column anywhere
        ''' before it shifts this and every later position expected by the long Add overload.
        ''' </summary>
        Private columnZandaka9 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnZandaka10 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka11 is at index 61 + 4*10 + 3 = 104.
        ''' </summary>
        Private columnZandaka11 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnZandaka12 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka13 is the final column field, at index 112, which makes 113 values per row in the
        ''' long Add overload.
        ''' </summary>
        Private columnZandaka13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These typed row events are declared separately from the base DataTable RowChanging,
        ''' RowDeleted and RowDeleting events. Visual Basic lets them be raised only through
        ''' RaiseEvent inside this class, and handlers must match
        ''' C_ZaiBumonHojoZandakaRowChangeEventHandler.
        ''' </summary>
        Public Event C_ZaiBumonHojoZandakaRowChanging As C_ZaiBumonHojoZandakaRowChangeEventHandler
        
        Public Event C_ZaiBumonHojoZandakaRowDeleted As C_ZaiBumonHojoZandakaRowChangeEventHandler
        
        Public Event C_ZaiBumonHojoZandakaRowDeleting As C_ZaiBumonHojoZandakaRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was built elsewhere, normally from this table's NewRow.
        ''' </summary>
        Public Overloads Sub AddC_ZaiBumonHojoZandakaRow(ByVal row As C_ZaiBumonHojoZandakaRow)
            ' DataRowCollection.Add throws if the row already belongs to a table. It also throws
            ' ConstraintException if a defined key or unique constraint is broken, for example by
            ' a duplicate of the three IDs.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a complete row from 113 positional values and returns it attached to the
        ''' table. The three IDs and KamokuCode are Integer and every amount is Decimal, so none of
        ''' those can be passed as null through this overload.
        ''' </summary>
        Public Overloads Function AddC_ZaiBumonHojoZandakaRow( _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuCodeChar As String,  _
                    ByVal HojoCode As String,  _
                    ByVal KamokuHyojiName As String,  _
                    ByVal HojoHyojiName As String,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal KarikataHasseiGaku1KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku1KessanNashi As Decimal,  _
                    ByVal HasseiGaku1KessanNashi As Decimal,  _
                    ByVal Zandaka1KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku2KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku2KessanNashi As Decimal,  _
                    ByVal HasseiGaku2KessanNashi As Decimal,  _
                    ByVal Zandaka2KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku3KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku3KessanNashi As Decimal,  _
                    ByVal HasseiGaku3KessanNashi As Decimal,  _
                    ByVal Zandaka3KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku4KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku4KessanNashi As Decimal,  _
                    ByVal HasseiGaku4KessanNashi As Decimal,  _
                    ByVal Zandaka4KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku5KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku5KessanNashi As Decimal,  _
                    ByVal HasseiGaku5KessanNashi As Decimal,  _
                    ByVal Zandaka5KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku6KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku6KessanNashi As Decimal,  _
                    ByVal HasseiGaku6KessanNashi As Decimal,  _
                    ByVal Zandaka6KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku7KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku7KessanNashi As Decimal,  _
                    ByVal HasseiGaku7KessanNashi As Decimal,  _
                    ByVal Zandaka7KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku8KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku8KessanNashi As Decimal,  _
                    ByVal HasseiGaku8KessanNashi As Decimal,  _
                    ByVal Zandaka8KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku9KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku9KessanNashi As Decimal,  _
                    ByVal HasseiGaku9KessanNashi As Decimal,  _
                    ByVal Zandaka9KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku10KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku10KessanNashi As Decimal,  _
                    ByVal HasseiGaku10KessanNashi As Decimal,  _
                    ByVal Zandaka10KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku11KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku11KessanNashi As Decimal,  _
                    ByVal HasseiGaku11KessanNashi As Decimal,  _
                    ByVal Zandaka11KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku12KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku12KessanNashi As Decimal,  _
                    ByVal HasseiGaku12KessanNashi As Decimal,  _
                    ByVal Zandaka12KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku13KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku13KessanNashi As Decimal,  _
                    ByVal HasseiGaku13KessanNashi As Decimal,  _
                    ByVal Zandaka13KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku1 As Decimal,  _
                    ByVal KashikataHasseiGaku1 As Decimal,  _
                    ByVal HasseiGaku1 As Decimal,  _
                    ByVal Zandaka1 As Decimal,  _
                    ByVal KarikataHasseiGaku2 As Decimal,  _
                    ByVal KashikataHasseiGaku2 As Decimal,  _
                    ByVal HasseiGaku2 As Decimal,  _
                    ByVal Zandaka2 As Decimal,  _
                    ByVal KarikataHasseiGaku3 As Decimal,  _
                    ByVal KashikataHasseiGaku3 As Decimal,  _
                    ByVal HasseiGaku3 As Decimal,  _
                    ByVal Zandaka3 As Decimal,  _
                    ByVal KarikataHasseiGaku4 As Decimal,  _
                    ByVal KashikataHasseiGaku4 As Decimal,  _
                    ByVal HasseiGaku4 As Decimal,  _
                    ByVal Zandaka4 As Decimal,  _
                    ByVal KarikataHasseiGaku5 As Decimal,  _
                    ByVal KashikataHasseiGaku5 As Decimal,  _
                    ByVal HasseiGaku5 As Decimal,  _
                    ByVal Zandaka5 As Decimal,  _
                    ByVal KarikataHasseiGaku6 As Decimal,  _
                    ByVal KashikataHasseiGaku6 As Decimal,  _
                    ByVal HasseiGaku6 As Decimal,  _
                    ByVal Zandaka6 As Decimal,  _
                    ByVal KarikataHasseiGaku7 As Decimal,  _
                    ByVal KashikataHasseiGaku7 As Decimal,  _
                    ByVal HasseiGaku7 As Decimal,  _
                    ByVal Zandaka7 As Decimal,  _
                    ByVal KarikataHasseiGaku8 As Decimal,  _
                    ByVal KashikataHasseiGaku8 As Decimal,  _
                    ByVal HasseiGaku8 As Decimal,  _
                    ByVal Zandaka8 As Decimal,  _
                    ByVal KarikataHasseiGaku9 As Decimal,  _
                    ByVal KashikataHasseiGaku9 As Decimal,  _
                    ByVal HasseiGaku9 As Decimal,  _
                    ByVal Zandaka9 As Decimal,  _
                    ByVal KarikataHasseiGaku10 As Decimal,  _
                    ByVal KashikataHasseiGaku10 As Decimal,  _
                    ByVal HasseiGaku10 As Decimal,  _
                    ByVal Zandaka10 As Decimal,  _
                    ByVal KarikataHasseiGaku11 As Decimal,  _
                    ByVal KashikataHasseiGaku11 As Decimal,  _
                    ByVal HasseiGaku11 As Decimal,  _
                    ByVal Zandaka11 As Decimal,  _
                    ByVal KarikataHasseiGaku12 As Decimal,  _
                    ByVal KashikataHasseiGaku12 As Decimal,  _
                    ByVal HasseiGaku12 As Decimal,  _
                    ByVal Zandaka12 As Decimal,  _
                    ByVal KarikataHasseiGaku13 As Decimal,  _
                    ByVal KashikataHasseiGaku13 As Decimal,  _
                    ByVal HasseiGaku13 As Decimal,  _
                    ByVal Zandaka13 As Decimal) As C_ZaiBumonHojoZandakaRow
            ' NewRow creates a detached row with this table's schema. The CType succeeds only if
            ' that row is a C_ZaiBumonHojoZandakaRow; otherwise it throws InvalidCastException
            ' before anything is added.
            Dim rowC_ZaiBumonHojoZandakaRow As C_ZaiBumonHojoZandakaRow = CType(Me.NewRow,C_ZaiBumonHojoZandakaRow)
            ' ItemArray assigns by column ordinal, not by name, so this array must follow the
            ' schema's column order. For example, HasseiGaku2KessanNashi lands at index 9 + 4*1 +
            ' 2 = 15 and HasseiGaku2 at 61 + 4*1 + 2 = 67. An array longer than the column count,
            ' or a value that cannot convert to its column's type, throws ArgumentException.
            rowC_ZaiBumonHojoZandakaRow.ItemArray = New Object() {BumonNaibuID, KamokuNaibuID, HojoNaibuID, KamokuCode, KamokuCodeChar, HojoCode, KamokuHyojiName, HojoHyojiName, KariKashiKbn, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13}
            ' Constraints such as a primary key on the three IDs are checked at this step. If it
            ' throws, the row stays detached and is never returned.
            Me.Rows.Add(rowC_ZaiBumonHojoZandakaRow)
            ' Returns the same instance that is now in Rows, so later edits through it change the
            ' table's data directly.
            Return rowC_ZaiBumonHojoZandakaRow
        End Function
        
        ''' <summary>
        ''' Looks up one row by its three IDs and returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByBumonNaibuIDKamokuNaibuIDHojoNaibuID( _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer) As C_ZaiBumonHojoZandakaRow
            ' Rows.Find matches the array against the table's PrimaryKey columns in order, so the
            ' key must be exactly BumonNaibuID, KamokuNaibuID, HojoNaibuID. With no primary key it
            ' throws MissingPrimaryKeyException, and with a key of a different length it throws
            ' ArgumentException. For example, values 1, 2, 3 match only a row whose BumonNaibuID
            ' is 1, KamokuNaibuID is 2 and HojoNaibuID is 3. A Nothing result passes through CType
            ' unchanged.
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, KamokuNaibuID, HojoNaibuID}),C_ZaiBumonHojoZandakaRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table itself by handing out the Rows enumerator. Elements
        ''' come back as Object, so a loop variable typed as C_ZaiBumonHojoZandakaRow casts each
        ''' one.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns a schema copy of this table typed as this class, with its cached column fields
        ''' bound to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema, not the rows, into the instance that CreateInstance
            ' returns. That is why this cast to the derived table type holds.
            Dim cln As C_ZaiBumonHojoZandakaDataTable = CType(MyBase.Clone,C_ZaiBumonHojoZandakaDataTable)
            ' Rebinds every cached column field by name to the copy's Columns collection, so the
            ' copy's fields refer to the copy's columns and not to this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a fresh instance of the same type, as Clone does.
        ''' Returning a plain DataTable here would make the cast in Clone throw.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonHojoZandakaDataTable
        End Function
        
        ''' <summary>
        ''' Binds each of the 113 cached column fields by looking up its name in the base Columns
        ''' collection. The match is by name, so column positions do not matter here, unlike for the
        ''' ItemArray in the long Add overload. A name with no matching column leaves that field
        ''' Nothing, and calling this again simply rebinds to whatever columns exist at that moment.
        ''' </summary>
        Friend Sub InitVars()
            ' The three ID columns are bound first, in the same order as the Find key and the
            ' first three ItemArray positions.
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            ' Binds the 52 KessanNashi amount columns group by group, from 1 through 13.
            Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = MyBase.Columns("HasseiGaku1KessanNashi")
            Me.columnZandaka1KessanNashi = MyBase.Columns("Zandaka1KessanNashi")
            Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = MyBase.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = MyBase.Columns("Zandaka2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = MyBase.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = MyBase.Columns("Zandaka3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = MyBase.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = MyBase.Columns("Zandaka4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = MyBase.Columns("HasseiGaku5KessanNashi")
            Me.columnZandaka5KessanNashi = MyBase.Columns("Zandaka5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = MyBase.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = MyBase.Columns("Zandaka6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = MyBase.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = MyBase.Columns("Zandaka7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = MyBase.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = MyBase.Columns("Zandaka8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = MyBase.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = MyBase.Columns("Zandaka9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = MyBase.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = MyBase.Columns("Zandaka10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = MyBase.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = MyBase.Columns("Zandaka11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = MyBase.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = MyBase.Columns("Zandaka12KessanNashi")
            Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = MyBase.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = MyBase.Columns("Zandaka13KessanNashi")
            ' Binds the 52 amount columns without the suffix. Each of these names differs from its
            ' first-set partner only by the missing KessanNashi, so both strings must stay exact
            ' when columns are renamed.
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
            Me.columnZandaka1 = MyBase.Columns("Zandaka1")
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
            Me.columnZandaka2 = MyBase.Columns("Zandaka2")
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
            Me.columnZandaka3 = MyBase.Columns("Zandaka3")
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
            Me.columnZandaka4 = MyBase.Columns("Zandaka4")
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
            Me.columnZandaka5 = MyBase.Columns("Zandaka5")
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
            Me.columnZandaka6 = MyBase.Columns("Zandaka6")
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
            Me.columnZandaka7 = MyBase.Columns("Zandaka7")
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
            Me.columnZandaka8 = MyBase.Columns("Zandaka8")
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
            Me.columnZandaka9 = MyBase.Columns("Zandaka9")
            ' Groups 10 to 13 of the second set. Because the lookup is by name, these lines stay
            ' correct if the schema reorders columns, though the long Add overload would not.
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
            Me.columnZandaka10 = MyBase.Columns("Zandaka10")
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
            Me.columnZandaka11 = MyBase.Columns("Zandaka11")
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
            Me.columnZandaka12 = MyBase.Columns("Zandaka12")
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            ' Last binding. When the call returns, all 113 fields have been assigned from the
            ' current Columns collection, including any that came back Nothing because a name was
            ' absent.
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
        End Sub
        
    End Class
    
End Class
