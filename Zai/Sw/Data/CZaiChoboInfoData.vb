' Defines a typed table, nested in a typed DataSet, whose rows hold 73 columns of entry data. Each
' column has a cached DataColumn field, and each row is a C_ZaiChoboInfoRow. InitVars must run
' against the table's existing Columns collection before the column properties return anything but
' Nothing, and Clone runs it again so a copied schema gets its own bindings. Rows go in through
' either AddC_ZaiChoboInfoRow overload, both of which end in Rows.Add. They come back out through
' the default Item indexer or through FindByChoboUIKanriID, which depends on a one-column primary
' key.
Option Strict Off
Option Explicit On

Partial Public Class CZaiChoboInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiChoboInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiChoboInfoRow)
        
        ''' <summary>
        ''' Each column field caches a DataColumn that is already in the table, found by name in
        ''' InitVars; until InitVars runs the field is Nothing and so is its matching Column
        ''' property. ChoboUIKanriID is the value FindByChoboUIKanriID searches on.
        ''' </summary>
        Private columnChoboUIKanriID As Global.System.Data.DataColumn
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fields are declared in the same order as the value array built by the long
        ''' AddC_ZaiChoboInfoRow overload, so this list is a quick guide to which array position
        ''' feeds which column name.
        ''' </summary>
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DeleteKbn is a Boolean and DeleteKbnName a String, taken as separate arguments; nothing
        ''' here derives the name text from the flag, so a row can be stored with the two
        ''' disagreeing.
        ''' </summary>
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnDeleteKbnName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KessanKbn and KessanKbnName are both Strings; as with every Kbn and KbnName pair in this
        ''' table, each half is stored exactly as passed and neither is looked up from the other.
        ''' </summary>
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnKessanKbnName As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' InputSortNumber, DenpyoNumber and Tsukisu arrive as Integer arguments, so a caller
        ''' passing Nothing stores 0 rather than leaving the column empty.
        ''' </summary>
        Private columnInputSortNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DenpyoYear, DenpyoMonth and DenpyoDay are three separate Integers beside the DenpyoDate
        ''' column; nothing in this table computes one from the others, so a row whose month part is
        ''' 4 and whose DenpyoDate falls in another month is accepted without complaint.
        ''' </summary>
        Private columnDenpyoYear As Global.System.Data.DataColumn
        
        Private columnDenpyoMonth As Global.System.Data.DataColumn
        
        Private columnDenpyoDay As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From here to ChoboSeikyuKbnName runs the Chobo block of 17 columns; in the long Add
        ''' overload its KamokuNaibuID, HojoNaibuID, BumonNaibuID, KamokuCode, KazeiKbn and
        ''' SeikyuKbnCode arguments are Integer and the rest are String.
        ''' </summary>
        Private columnChoboKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnChoboHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnChoboBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnChoboKamokuCode As Global.System.Data.DataColumn
        
        Private columnChoboHojoCode As Global.System.Data.DataColumn
        
        Private columnChoboBumonCode As Global.System.Data.DataColumn
        
        Private columnChoboInputKbn As Global.System.Data.DataColumn
        
        Private columnChoboZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnChoboKazeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ChoboSeikyuKbn is passed as a String while ChoboSeikyuKbnCode further down is an
        ''' Integer; they are separate columns and the table does not keep them in step.
        ''' </summary>
        Private columnChoboSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnChoboKamokuName As Global.System.Data.DataColumn
        
        Private columnChoboHojoName As Global.System.Data.DataColumn
        
        Private columnChoboInputKbnName As Global.System.Data.DataColumn
        
        Private columnChoboZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnChoboKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnChoboSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnChoboSeikyuKbnName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AiteKamokuNaibuID opens the Aite block, whose 17 columns mirror the Chobo block suffix
        ''' for suffix, with the same argument type at each matching position in the long Add
        ''' overload.
        ''' </summary>
        Private columnAiteKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnAiteHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnAiteBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnAiteKamokuCode As Global.System.Data.DataColumn
        
        Private columnAiteHojoCode As Global.System.Data.DataColumn
        
        Private columnAiteBumonCode As Global.System.Data.DataColumn
        
        Private columnAiteInputKbn As Global.System.Data.DataColumn
        
        Private columnAiteZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnAiteKazeiKbn As Global.System.Data.DataColumn
        
        Private columnAiteSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnAiteKamokuName As Global.System.Data.DataColumn
        
        Private columnAiteHojoName As Global.System.Data.DataColumn
        
        Private columnAiteInputKbnName As Global.System.Data.DataColumn
        
        Private columnAiteZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnAiteKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnAiteSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnAiteSeikyuKbnName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NyukinKingaku, ShukkinKingaku, ShohizeiKingaku and GenzaiZandaka arrive as Decimal, so
        ''' amounts keep decimal fractions without binary rounding; the table itself does no
        ''' arithmetic between these columns.
        ''' </summary>
        Private columnNyukinKingaku As Global.System.Data.DataColumn
        
        Private columnShukkinKingaku As Global.System.Data.DataColumn
        
        Private columnShohizeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KakuninMarkNaibuID is an Integer and KakuninMarkName a String; like the other ID and
        ''' name pairs, both are stored as given.
        ''' </summary>
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnGenzaiZandaka As Global.System.Data.DataColumn
        
        Private columnActionKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four Fusen columns are a Boolean delete flag and three Strings; passing Nothing for
        ''' FusenTitle, FusenText or FusenColorKbn leaves that column at its default instead of
        ''' storing an empty string.
        ''' </summary>
        Private columnFusenDeleteKbn As Global.System.Data.DataColumn
        
        Private columnFusenTitle As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' InputStyleKbn, ModeKbn, SakuseiKbn, KoshinKbn and TokureiName are all String arguments,
        ''' so each can be left at its column default by passing Nothing.
        ''' </summary>
        Private columnInputStyleKbn As Global.System.Data.DataColumn
        
        Private columnModeKbn As Global.System.Data.DataColumn
        
        Private columnSakuseiKbn As Global.System.Data.DataColumn
        
        Private columnKoshinKbn As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsZeigakuOverWrite and IsZeigakuDenpyoOmit are Boolean arguments, so the long Add
        ''' overload always writes True or False to them and can never leave them at their default.
        ''' </summary>
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion is the only column passed as a Byte array; a Nothing array is skipped when
        ''' ItemArray is set, leaving the column at its default.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LastUpdateTime is a Date argument, so Nothing arrives as the Date type's default value
        ''' and is stored as that rather than left empty.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four row events share C_ZaiChoboInfoRowChangeEventHandler, so one handler method
        ''' with that signature can be attached to any of them; a handler runs only when RaiseEvent
        ''' is executed for its event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiChoboInfoRowChanging As C_ZaiChoboInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiChoboInfoRowChanged As C_ZaiChoboInfoRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted events follow the same pattern as the Changing and Changed pair
        ''' above, using the same handler type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiChoboInfoRowDeleting As C_ZaiChoboInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiChoboInfoRowDeleted As C_ZaiChoboInfoRowChangeEventHandler
        
        ''' <summary>
        ''' Each Column property returns its cached field with no name lookup, so it is cheap to
        ''' call in loops. It reflects only the last InitVars run: if the Columns collection
        ''' changes, the property keeps returning the old DataColumn until InitVars runs again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteSeikyuKbn
            End Get
        End Property
        
        ''' <summary>
        ''' These return the DataColumn object, not a row value; callers use them to index a row, as
        ''' in row(AiteKamokuNameColumn), or to read ColumnName and DataType without hard-coding the
        ''' name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteZeiritsuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteZeiritsuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteKazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteKazeiKbnName
            End Get
        End Property
        
        ''' <summary>
        ''' AiteSeikyuKbnCodeColumn and AiteSeikyuKbnColumn are different columns, fed from an
        ''' Integer and a String argument respectively, so code reading one cannot substitute the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteSeikyuKbnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteSeikyuKbnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteSeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteSeikyuKbnName
            End Get
        End Property
        
        ''' <summary>
        ''' The amount column properties let callers read a column's DataType or build DataView
        ''' sorts from ColumnName while keeping the name string in one place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NyukinKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyukinKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukkinKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukkinKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenzaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKbn
            End Get
        End Property
        
        ''' <summary>
        ''' The Fusen column properties expose the flag and text columns the same way; each returns
        ''' Nothing before InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenDeleteKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenDeleteKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenColorKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputStyleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputStyleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SakuseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSakuseiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoshinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoshinKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        ''' <summary>
        ''' These two properties expose the Boolean columns written as True or False by the long Add
        ''' overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuOverWriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuOverWrite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuDenpyoOmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuDenpyoOmit
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersionColumn exposes the Byte array column; comparing row values through it compares
        ''' array references unless the caller compares contents.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count on each call, so it includes rows marked Deleted but not yet
        ''' accepted; rows taken out with Rows.Remove are not counted. Browsable(false) keeps it out
        ''' of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiChoboInfoRow
            Get
                ' Item is the default property, so table(0) gives the first row typed. An index
                ' below 0 or not below Count throws IndexOutOfRangeException from the Rows
                ' collection, and CType throws InvalidCastException if the stored row is not a
                ' C_ZaiChoboInfoRow.
                Return CType(Me.Rows(index),C_ZaiChoboInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiChoboInfoRow(ByVal row As C_ZaiChoboInfoRow)
            ' Rows.Add throws ArgumentException if the row belongs to another table or is already
            ' in this one, and ConstraintException if it breaks a constraint such as a duplicate
            ' primary key value.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, taking one argument per column field, 73 in
        ''' all, and returning the added row so the caller can keep editing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiChoboInfoRow( _
                    ByVal ChoboUIKanriID As Integer,  _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal SerialNumber As Integer,  _
                    ByVal DeleteKbn As Boolean,  _
                    ByVal DeleteKbnName As String,  _
                    ByVal KessanKbn As String,  _
                    ByVal KessanKbnName As String,  _
                    ByVal NaibuTorihikiKbn As Boolean,  _
                    ByVal InputSortNumber As Integer,  _
                    ByVal DenpyoNumber As Integer,  _
                    ByVal Tsukisu As Integer,  _
                    ByVal DenpyoYear As Integer,  _
                    ByVal DenpyoMonth As Integer,  _
                    ByVal DenpyoDay As Integer,  _
                    ByVal DenpyoDate As Date,  _
                    ByVal ChoboKamokuNaibuID As Integer,  _
                    ByVal ChoboHojoNaibuID As Integer,  _
                    ByVal ChoboBumonNaibuID As Integer,  _
                    ByVal ChoboKamokuCode As Integer,  _
                    ByVal ChoboHojoCode As String,  _
                    ByVal ChoboBumonCode As String,  _
                    ByVal ChoboInputKbn As String,  _
                    ByVal ChoboZeiritsuKbn As String,  _
                    ByVal ChoboKazeiKbn As Integer,  _
                    ByVal ChoboSeikyuKbn As String,  _
                    ByVal ChoboKamokuName As String,  _
                    ByVal ChoboHojoName As String,  _
                    ByVal ChoboInputKbnName As String,  _
                    ByVal ChoboZeiritsuKbnName As String,  _
                    ByVal ChoboKazeiKbnName As String,  _
                    ByVal ChoboSeikyuKbnCode As Integer,  _
                    ByVal ChoboSeikyuKbnName As String,  _
                    ByVal AiteKamokuNaibuID As Integer,  _
                    ByVal AiteHojoNaibuID As Integer,  _
                    ByVal AiteBumonNaibuID As Integer,  _
                    ByVal AiteKamokuCode As Integer,  _
                    ByVal AiteHojoCode As String,  _
                    ByVal AiteBumonCode As String,  _
                    ByVal AiteInputKbn As String,  _
                    ByVal AiteZeiritsuKbn As String,  _
                    ByVal AiteKazeiKbn As Integer,  _
                    ByVal AiteSeikyuKbn As String,  _
                    ByVal AiteKamokuName As String,  _
                    ByVal AiteHojoName As String,  _
                    ByVal AiteInputKbnName As String,  _
                    ByVal AiteZeiritsuKbnName As String,  _
                    ByVal AiteKazeiKbnName As String,  _
                    ByVal AiteSeikyuKbnCode As Integer,  _
                    ByVal AiteSeikyuKbnName As String,  _
                    ByVal NyukinKingaku As Decimal,  _
                    ByVal ShukkinKingaku As Decimal,  _
                    ByVal ShohizeiTorihikiKbn As String,  _
                    ByVal ShohizeiKingaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal KakuninMarkNaibuID As Integer,  _
                    ByVal KakuninMarkName As String,  _
                    ByVal GenzaiZandaka As Decimal,  _
                    ByVal ActionKbn As String,  _
                    ByVal FusenDeleteKbn As Boolean,  _
                    ByVal FusenTitle As String,  _
                    ByVal FusenText As String,  _
                    ByVal FusenColorKbn As String,  _
                    ByVal InputStyleKbn As String,  _
                    ByVal ModeKbn As String,  _
                    ByVal SakuseiKbn As String,  _
                    ByVal KoshinKbn As String,  _
                    ByVal TokureiName As String,  _
                    ByVal IsZeigakuOverWrite As Boolean,  _
                    ByVal IsZeigakuDenpyoOmit As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As C_ZaiChoboInfoRow
            ' NewRow gives a detached row shaped by this table's current columns and filled with
            ' their default values; CType assumes NewRow yields a C_ZaiChoboInfoRow for this
            ' table.
            Dim rowC_ZaiChoboInfoRow As C_ZaiChoboInfoRow = CType(Me.NewRow,C_ZaiChoboInfoRow)
            ' The array is positional: ItemArray writes element 0 into column ordinal 0, element 1
            ' into ordinal 1, and so on. This order must therefore match the ordinal order of the
            ' Columns collection, not the argument names; if two String columns swapped ordinals,
            ' the values would land crosswise with no error. Value-type arguments are boxed here,
            ' so an Integer passed as Nothing arrives as 0 and is stored as 0.
            Dim columnValuesArray() As Object = New Object() {ChoboUIKanriID, JimushoID, NaibuID, SerialNumber, DeleteKbn, DeleteKbnName, KessanKbn, KessanKbnName, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, Tsukisu, DenpyoYear, DenpyoMonth, DenpyoDay, DenpyoDate, ChoboKamokuNaibuID, ChoboHojoNaibuID, ChoboBumonNaibuID, ChoboKamokuCode, ChoboHojoCode, ChoboBumonCode, ChoboInputKbn, ChoboZeiritsuKbn, ChoboKazeiKbn, ChoboSeikyuKbn, ChoboKamokuName, ChoboHojoName, ChoboInputKbnName, ChoboZeiritsuKbnName, ChoboKazeiKbnName, ChoboSeikyuKbnCode, ChoboSeikyuKbnName, AiteKamokuNaibuID, AiteHojoNaibuID, AiteBumonNaibuID, AiteKamokuCode, AiteHojoCode, AiteBumonCode, AiteInputKbn, AiteZeiritsuKbn, AiteKazeiKbn, AiteSeikyuKbn, AiteKamokuName, AiteHojoName, AiteInputKbnName, AiteZeiritsuKbnName, AiteKazeiKbnName, AiteSeikyuKbnCode, AiteSeikyuKbnName, NyukinKingaku, ShukkinKingaku, ShohizeiTorihikiKbn, ShohizeiKingaku, Tekiyo, KakuninMarkNaibuID, KakuninMarkName, GenzaiZandaka, ActionKbn, FusenDeleteKbn, FusenTitle, FusenText, FusenColorKbn, InputStyleKbn, ModeKbn, SakuseiKbn, KoshinKbn, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray converts each element to its column's DataType and throws if a
            ' value cannot be converted. It skips elements that are Nothing, so a String or Byte
            ' array passed as Nothing leaves that column at its default. An array longer than the
            ' column count throws ArgumentException; a shorter one leaves the trailing columns
            ' untouched.
            rowC_ZaiChoboInfoRow.ItemArray = columnValuesArray
            ' The values are assigned before the row is added so that constraint checks and the
            ' key index see the finished values; adding first and assigning later would run those
            ' checks on default values.
            Me.Rows.Add(rowC_ZaiChoboInfoRow)
            ' The returned row is the one now in the table, in the Added state until
            ' AcceptChanges, so edits made through it change the table's own row.
            Return rowC_ZaiChoboInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByChoboUIKanriID(ByVal ChoboUIKanriID As Integer) As C_ZaiChoboInfoRow
            ' Rows.Find matches a one-element key array against the table's primary key. It
            ' returns Nothing when no row matches, throws MissingPrimaryKeyException if the table
            ' has no primary key, and throws if the key has more than one column. For example,
            ' FindByChoboUIKanriID(42) returns the row whose key is 42, or Nothing.
            Return CType(Me.Rows.Find(New Object() {ChoboUIKanriID}),C_ZaiChoboInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, and obtains its new
            ' table from CreateInstance, which is why the result can be cast back to
            ' C_ZaiChoboInfoDataTable.
            Dim cln As C_ZaiChoboInfoDataTable = CType(MyBase.Clone,C_ZaiChoboInfoDataTable)
            ' The clone's columns are new DataColumn objects, so its fields must be rebound by
            ' name; without this step the clone's Column properties would not refer to its own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable calls CreateInstance when it needs a fresh table of the same type, as in
            ' Clone and Copy; returning a plain DataTable here would make the cast in Clone throw.
            Return New C_ZaiChoboInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every column field to the column of the same name in this table's Columns
        ''' collection. It must run after the columns exist and again whenever they are replaced, as
        ''' Clone does; a name the collection lacks yields Nothing for that field rather than an
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The string indexer tries an exact name first and then a case-insensitive match, so a
            ' column renamed only in letter case still binds; if two columns differ only in case
            ' from the requested name, the lookup throws.
            Me.columnChoboUIKanriID = MyBase.Columns("ChoboUIKanriID")
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnDeleteKbnName = MyBase.Columns("DeleteKbnName")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnKessanKbnName = MyBase.Columns("KessanKbnName")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnInputSortNumber = MyBase.Columns("InputSortNumber")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnDenpyoYear = MyBase.Columns("DenpyoYear")
            Me.columnDenpyoMonth = MyBase.Columns("DenpyoMonth")
            Me.columnDenpyoDay = MyBase.Columns("DenpyoDay")
            ' DenpyoDate binds independently of the three date-part columns above; renaming any
            ' one of them breaks only its own field.
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnChoboKamokuNaibuID = MyBase.Columns("ChoboKamokuNaibuID")
            Me.columnChoboHojoNaibuID = MyBase.Columns("ChoboHojoNaibuID")
            Me.columnChoboBumonNaibuID = MyBase.Columns("ChoboBumonNaibuID")
            Me.columnChoboKamokuCode = MyBase.Columns("ChoboKamokuCode")
            Me.columnChoboHojoCode = MyBase.Columns("ChoboHojoCode")
            Me.columnChoboBumonCode = MyBase.Columns("ChoboBumonCode")
            Me.columnChoboInputKbn = MyBase.Columns("ChoboInputKbn")
            Me.columnChoboZeiritsuKbn = MyBase.Columns("ChoboZeiritsuKbn")
            Me.columnChoboKazeiKbn = MyBase.Columns("ChoboKazeiKbn")
            Me.columnChoboSeikyuKbn = MyBase.Columns("ChoboSeikyuKbn")
            Me.columnChoboKamokuName = MyBase.Columns("ChoboKamokuName")
            Me.columnChoboHojoName = MyBase.Columns("ChoboHojoName")
            Me.columnChoboInputKbnName = MyBase.Columns("ChoboInputKbnName")
            Me.columnChoboZeiritsuKbnName = MyBase.Columns("ChoboZeiritsuKbnName")
            Me.columnChoboKazeiKbnName = MyBase.Columns("ChoboKazeiKbnName")
            Me.columnChoboSeikyuKbnCode = MyBase.Columns("ChoboSeikyuKbnCode")
            Me.columnChoboSeikyuKbnName = MyBase.Columns("ChoboSeikyuKbnName")
            ' The Aite lookups mirror the Chobo ones above, one name per field; a field left off
            ' this list would keep whatever DataColumn it held before.
            Me.columnAiteKamokuNaibuID = MyBase.Columns("AiteKamokuNaibuID")
            Me.columnAiteHojoNaibuID = MyBase.Columns("AiteHojoNaibuID")
            Me.columnAiteBumonNaibuID = MyBase.Columns("AiteBumonNaibuID")
            Me.columnAiteKamokuCode = MyBase.Columns("AiteKamokuCode")
            Me.columnAiteHojoCode = MyBase.Columns("AiteHojoCode")
            Me.columnAiteBumonCode = MyBase.Columns("AiteBumonCode")
            Me.columnAiteInputKbn = MyBase.Columns("AiteInputKbn")
            Me.columnAiteZeiritsuKbn = MyBase.Columns("AiteZeiritsuKbn")
            Me.columnAiteKazeiKbn = MyBase.Columns("AiteKazeiKbn")
            Me.columnAiteSeikyuKbn = MyBase.Columns("AiteSeikyuKbn")
            Me.columnAiteKamokuName = MyBase.Columns("AiteKamokuName")
            Me.columnAiteHojoName = MyBase.Columns("AiteHojoName")
            Me.columnAiteInputKbnName = MyBase.Columns("AiteInputKbnName")
            Me.columnAiteZeiritsuKbnName = MyBase.Columns("AiteZeiritsuKbnName")
            Me.columnAiteKazeiKbnName = MyBase.Columns("AiteKazeiKbnName")
            Me.columnAiteSeikyuKbnCode = MyBase.Columns("AiteSeikyuKbnCode")
            Me.columnAiteSeikyuKbnName = MyBase.Columns("AiteSeikyuKbnName")
            ' The amount columns bind like the rest; their Decimal type comes from the column
            ' itself, not from this lookup.
            Me.columnNyukinKingaku = MyBase.Columns("NyukinKingaku")
            Me.columnShukkinKingaku = MyBase.Columns("ShukkinKingaku")
            Me.columnShohizeiTorihikiKbn = MyBase.Columns("ShohizeiTorihikiKbn")
            Me.columnShohizeiKingaku = MyBase.Columns("ShohizeiKingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnGenzaiZandaka = MyBase.Columns("GenzaiZandaka")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnFusenDeleteKbn = MyBase.Columns("FusenDeleteKbn")
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnInputStyleKbn = MyBase.Columns("InputStyleKbn")
            Me.columnModeKbn = MyBase.Columns("ModeKbn")
            Me.columnSakuseiKbn = MyBase.Columns("SakuseiKbn")
            Me.columnKoshinKbn = MyBase.Columns("KoshinKbn")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
            ' Because each field is found by name, the order of these assignments has no effect on
            ' the result and need not follow column ordinals.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            ' After this last assignment every field has been refreshed from the current
            ' collection, so each Column property now reflects the columns present at this moment.
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
