' Defines the typed table of CZaiInyoKamokuListKusKakuchoData: a DataTable of forty columns (five
' Integer, two Decimal, the rest String) whose rows are always C_ZaiInyoKamokuListKusKakuchoRow.
' InitClass creates the columns in a fixed order and caches each one in a private field. InitVars
' refills those fields by name after cloning or deserializing, and the row class reaches every
' value through the public Column properties. Rows are made by NewC_ZaiInyoKamokuListKusKakuchoRow
' and attached by an Add method, and each base row event is raised again as a typed event.
' GetTypedTableSchema gives XML serialization a schema type and registers the dataset's schema
' once.
Partial Class CZaiInyoKamokuListKusKakuchoData

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class C_ZaiInyoKamokuListKusKakuchoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiInyoKamokuListKusKakuchoRow)

        ''' <summary>
        ''' Cached column references, set by InitClass or InitVars. Every typed row accessor reads
        ''' the column name through them.
        ''' </summary>
        Private columnKamokuCode As Global.System.Data.DataColumn

        ''' <summary>
        ''' Like every cached field, this is assigned in InitClass on the parameterless path and in
        ''' InitVars after Clone or deserialization. The constructor that copies an untyped table
        ''' assigns neither.
        ''' </summary>
        Private columnKamokuHyojiName As Global.System.Data.DataColumn

        Private columnHojoCode As Global.System.Data.DataColumn

        Private columnHojoHyojiName As Global.System.Data.DataColumn

        ''' <summary>
        ''' This field and ShiwakeGokei hold the two Decimal columns, the only amount columns in the
        ''' table. The row class reads both through NDec.
        ''' </summary>
        Private columnKimatsuZandaka As Global.System.Data.DataColumn

        Private columnShiwakeGokei As Global.System.Data.DataColumn

        Private columnYochokinKinyuKikanName As Global.System.Data.DataColumn

        Private columnYochokinShitenName As Global.System.Data.DataColumn

        Private columnYochokinKind As Global.System.Data.DataColumn

        Private columnYochokinKozaCode As Global.System.Data.DataColumn

        Private columnYochokinTekiyo As Global.System.Data.DataColumn

        Private columnUketoriTegataBankName As Global.System.Data.DataColumn

        Private columnUketoriTegataShitenName As Global.System.Data.DataColumn

        Private columnUrikakekinAitesakiAddress As Global.System.Data.DataColumn

        Private columnUrikakekinTekiyo As Global.System.Data.DataColumn

        Private columnKaribaraikinAitesakiAddress As Global.System.Data.DataColumn

        Private columnKaribaraikinKankei As Global.System.Data.DataColumn

        Private columnKashitsukekinKankei As Global.System.Data.DataColumn

        Private columnKashitsukekinAddress As Global.System.Data.DataColumn

        Private columnTanaoroshiTekiyo As Global.System.Data.DataColumn

        Private columnYukashokenKbn As Global.System.Data.DataColumn

        Private columnYukashokenTekiyo As Global.System.Data.DataColumn

        Private columnShiharaiTegataBankName As Global.System.Data.DataColumn

        Private columnShiharaiTegataShitenName As Global.System.Data.DataColumn

        Private columnKaikakekinAitesakiAddress As Global.System.Data.DataColumn

        Private columnKaikakekinTekiyo As Global.System.Data.DataColumn

        Private columnKariukekinAitesakiAddress As Global.System.Data.DataColumn

        Private columnKariukekinKankei As Global.System.Data.DataColumn

        Private columnKariirekinKankei As Global.System.Data.DataColumn

        Private columnKariirekinAddress As Global.System.Data.DataColumn

        Private columnChidaiYachinBukkenAddress As Global.System.Data.DataColumn

        Private columnChidaiYachinKashinushiName As Global.System.Data.DataColumn

        Private columnChidaiYachinKashinushiAddress As Global.System.Data.DataColumn

        ''' <summary>
        ''' This field and the next three hold the four Integer period columns. Together with
        ''' KamokuCode they are every Integer column in the table.
        ''' </summary>
        Private columnChidaiYachinFromTaishoKikanY As Global.System.Data.DataColumn

        Private columnChidaiYachinFromTaishoKikanM As Global.System.Data.DataColumn

        Private columnChidaiYachinToTaishoKikanY As Global.System.Data.DataColumn

        Private columnChidaiYachinToTaishoKikanM As Global.System.Data.DataColumn

        Private columnChidaiYachinTekiyo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Declared after ChidaiYachinTekiyo, matching the place where InitClass adds the two Era
        ''' columns.
        ''' </summary>
        Private columnChidaiYachinFromTaishoKikanEra As Global.System.Data.DataColumn

        Private columnChidaiYachinToTaishoKikanEra As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            ' At this point the table has no columns, so no Column property may be read until
            ' InitClass below has run.
            MyBase.New()
            ' TableName must equal the name the DataSet passes to Tables() in its InitVars, or the
            ' typed table would not be found.
            Me.TableName = "C_ZaiInyoKamokuListKusKakucho"
            ' BeginInit marks the table as initializing while InitClass adds the columns and sets
            ' CaseSensitive, and EndInit closes that state. Both calls must stay around InitClass,
            ' in this order.
            Me.BeginInit()
            ' InitClass both creates the columns and stores them in the cached fields, so this
            ' path needs no InitVars call.
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Friend, so only code in the same assembly can wrap an untyped DataTable this way.
            ' Neither InitClass nor InitVars runs here, so the cached column fields stay Nothing.
            ' Every typed row accessor fails until InitVars is called after the columns have
            ' arrived.
            MyBase.New()
            ' The name is copied before anything else so the typed table keeps the identity of its
            ' source.
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, because table.DataSet is dereferenced
            ' without a check. A setting equal to the DataSet's is left unset, so the table
            ' inherits it from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: a source table with CaseSensitive True, in a dataset whose
                ' CaseSensitive is False, sets True here. If both were False, the property is not
                ' touched.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo objects with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Example: a source with locale ja-JP in a dataset with en-US sets ja-JP here. Two
                ' ja-JP locales compare equal, so Locale is left to inherit.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' The same rule applies to the XML namespace: it is written only when it differs
                ' from the dataset's namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied whether or not it matches the dataset, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            ' Only table-level settings are copied here. Columns and rows arrive later through
            ' DataSet.Merge.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Protected, so ordinary callers cannot use it. It is reached through ISerializable
            ' deserialization or from a subclass.
            MyBase.New(info, context)
            ' The base constructor restores the columns, and InitVars then caches them by name.
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Each of these properties returns the cached field. It is Nothing if InitVars ran
                ' while the column was missing.
                Return Me.columnKamokuCode
            End Get
        End Property

        ''' <summary>
        ''' Like KamokuCodeColumn, this returns a cached field. The row class uses only its
        ''' ColumnName, to index the row by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KamokuHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column, read by the row through NStr.
                Return Me.columnKamokuHyojiName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HojoCodeColumn() As Global.System.Data.DataColumn
            Get
                ' String column, so the row's HojoCode getter goes through NStr rather than NInt.
                Return Me.columnHojoCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HojoHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnHojoHyojiName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KimatsuZandakaColumn() As Global.System.Data.DataColumn
            Get
                ' Decimal column. The row's typed getter converts it through NDec.
                Return Me.columnKimatsuZandaka
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShiwakeGokeiColumn() As Global.System.Data.DataColumn
            Get
                ' The second Decimal column, also read through NDec.
                Return Me.columnShiwakeGokei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YochokinKinyuKikanNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr, like every column from here to
                ' ChidaiYachinKashinushiAddress.
                Return Me.columnYochokinKinyuKikanName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YochokinShitenNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnYochokinShitenName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YochokinKindColumn() As Global.System.Data.DataColumn
            Get
                ' String column. Any text is accepted.
                Return Me.columnYochokinKind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YochokinKozaCodeColumn() As Global.System.Data.DataColumn
            Get
                ' String column, so a code keeps the exact text that was stored.
                Return Me.columnYochokinKozaCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YochokinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnYochokinTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UketoriTegataBankNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnUketoriTegataBankName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UketoriTegataShitenNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnUketoriTegataShitenName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UrikakekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnUrikakekinAitesakiAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UrikakekinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnUrikakekinTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KaribaraikinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKaribaraikinAitesakiAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KaribaraikinKankeiColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKaribaraikinKankei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashitsukekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKashitsukekinKankei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KashitsukekinAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKashitsukekinAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TanaoroshiTekiyoColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnTanaoroshiTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YukashokenKbnColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnYukashokenKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YukashokenTekiyoColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnYukashokenTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShiharaiTegataBankNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnShiharaiTegataBankName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShiharaiTegataShitenNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnShiharaiTegataShitenName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KaikakekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKaikakekinAitesakiAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KaikakekinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKaikakekinTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariukekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKariukekinAitesakiAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariukekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKariukekinKankei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariirekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKariirekinKankei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariirekinAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnKariirekinAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinBukkenAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr. It is the first of the ChidaiYachin columns.
                Return Me.columnChidaiYachinBukkenAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinKashinushiNameColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnChidaiYachinKashinushiName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinKashinushiAddressColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr. It is the last String column before the four
                ' Integer period columns.
                Return Me.columnChidaiYachinKashinushiAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanYColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column. The row reads it through NInt.
                Return Me.columnChidaiYachinFromTaishoKikanY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanMColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column read through NInt.
                Return Me.columnChidaiYachinFromTaishoKikanM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinToTaishoKikanYColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column read through NInt.
                Return Me.columnChidaiYachinToTaishoKikanY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinToTaishoKikanMColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column read through NInt. It is the last of the four period columns.
                Return Me.columnChidaiYachinToTaishoKikanM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr.
                Return Me.columnChidaiYachinTekiyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanEraColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr. It holds text, while the year it goes with is
                ' an Integer column.
                Return Me.columnChidaiYachinFromTaishoKikanEra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChidaiYachinToTaishoKikanEraColumn() As Global.System.Data.DataColumn
            Get
                ' String column read through NStr. It is the last column of the table.
                Return Me.columnChidaiYachinToTaishoKikanEra
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) keeps Count out of designer property lists. Code can still call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges, so it can exceed
                ' the number of readable rows.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) works. The order is that of the Rows collection, not of
        ''' any DataView sort or filter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiInyoKamokuListKusKakuchoRow
            Get
                ' Throws IndexOutOfRangeException outside 0 to Count - 1. A Deleted row is
                ' returned as well, and reading its current values throws.
                Return CType(Me.Rows(index), C_ZaiInyoKamokuListKusKakuchoRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the DataTable row events and are raised after the base
        ''' handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiInyoKamokuListKusKakuchoRowChanging As C_ZaiInyoKamokuListKusKakuchoRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged after the untyped RowChanged event, with the same row and
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiInyoKamokuListKusKakuchoRowChanged As C_ZaiInyoKamokuListKusKakuchoRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting while the row's current values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiInyoKamokuListKusKakuchoRowDeleting As C_ZaiInyoKamokuListKusKakuchoRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted, after the row has been marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event C_ZaiInyoKamokuListKusKakuchoRowDeleted As C_ZaiInyoKamokuListKusKakuchoRowChangeEventHandler

        ''' <summary>
        ''' Use this overload after filling a row from NewC_ZaiInyoKamokuListKusKakuchoRow. Columns
        ''' left unset stay DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddC_ZaiInyoKamokuListKusKakuchoRow(ByVal row As C_ZaiInyoKamokuListKusKakuchoRow)
            ' The row must come from NewC_ZaiInyoKamokuListKusKakuchoRow of this table. Rows.Add
            ' rejects a row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call, then returns it. The Integer and Decimal
        ''' parameters are value types, so this overload always stores numbers in those seven
        ''' columns. A row that needs DBNull there must be built with
        ''' NewC_ZaiInyoKamokuListKusKakuchoRow and the Set...Null methods instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddC_ZaiInyoKamokuListKusKakuchoRow(ByVal KamokuCode As Integer, ByVal KamokuHyojiName As String, ByVal HojoCode As String, ByVal HojoHyojiName As String, ByVal KimatsuZandaka As Decimal, ByVal ShiwakeGokei As Decimal, ByVal YochokinKinyuKikanName As String, ByVal YochokinShitenName As String, ByVal YochokinKind As String, ByVal YochokinKozaCode As String, ByVal YochokinTekiyo As String, ByVal UketoriTegataBankName As String, ByVal UketoriTegataShitenName As String, ByVal UrikakekinAitesakiAddress As String, ByVal UrikakekinTekiyo As String, ByVal KaribaraikinAitesakiAddress As String, ByVal KaribaraikinKankei As String, ByVal KashitsukekinKankei As String, ByVal KashitsukekinAddress As String, ByVal TanaoroshiTekiyo As String, ByVal YukashokenKbn As String, ByVal YukashokenTekiyo As String, ByVal ShiharaiTegataBankName As String, ByVal ShiharaiTegataShitenName As String, ByVal KaikakekinAitesakiAddress As String, ByVal KaikakekinTekiyo As String, ByVal KariukekinAitesakiAddress As String, ByVal KariukekinKankei As String, ByVal KariirekinKankei As String, ByVal KariirekinAddress As String, ByVal ChidaiYachinBukkenAddress As String, ByVal ChidaiYachinKashinushiName As String, ByVal ChidaiYachinKashinushiAddress As String, ByVal ChidaiYachinFromTaishoKikanY As Integer, ByVal ChidaiYachinFromTaishoKikanM As Integer, ByVal ChidaiYachinToTaishoKikanY As Integer, ByVal ChidaiYachinToTaishoKikanM As Integer, ByVal ChidaiYachinTekiyo As String, ByVal ChidaiYachinFromTaishoKikanEra As String, ByVal ChidaiYachinToTaishoKikanEra As String) As C_ZaiInyoKamokuListKusKakuchoRow
            ' NewRow goes through NewRowFromBuilder, so this cast always holds.
            Dim rowC_ZaiInyoKamokuListKusKakuchoRow As C_ZaiInyoKamokuListKusKakuchoRow = CType(Me.NewRow, C_ZaiInyoKamokuListKusKakuchoRow)
            ' Values are assigned by position, so this array must follow the column order of
            ' InitClass. KamokuCode is at 0, KimatsuZandaka at 4 and ShiwakeGokei at 5. The four
            ' ChidaiYachin year and month values sit at 33 to 36, and the two Era values come last
            ' at 38 and 39, after ChidaiYachinTekiyo at 37. Swapping two String arguments goes
            ' unnoticed. A value placed in an Integer or Decimal slot fails only if it cannot be
            ' converted.
            Dim columnValuesArray() As Object = New Object() {KamokuCode, KamokuHyojiName, HojoCode, HojoHyojiName, KimatsuZandaka, ShiwakeGokei, YochokinKinyuKikanName, YochokinShitenName, YochokinKind, YochokinKozaCode, YochokinTekiyo, UketoriTegataBankName, UketoriTegataShitenName, UrikakekinAitesakiAddress, UrikakekinTekiyo, KaribaraikinAitesakiAddress, KaribaraikinKankei, KashitsukekinKankei, KashitsukekinAddress, TanaoroshiTekiyo, YukashokenKbn, YukashokenTekiyo, ShiharaiTegataBankName, ShiharaiTegataShitenName, KaikakekinAitesakiAddress, KaikakekinTekiyo, KariukekinAitesakiAddress, KariukekinKankei, KariirekinKankei, KariirekinAddress, ChidaiYachinBukkenAddress, ChidaiYachinKashinushiName, ChidaiYachinKashinushiAddress, ChidaiYachinFromTaishoKikanY, ChidaiYachinFromTaishoKikanM, ChidaiYachinToTaishoKikanY, ChidaiYachinToTaishoKikanM, ChidaiYachinTekiyo, ChidaiYachinFromTaishoKikanEra, ChidaiYachinToTaishoKikanEra}
            ' ItemArray is set while the row is still detached, so a conversion failure here
            ' leaves the table unchanged.
            rowC_ZaiInyoKamokuListKusKakuchoRow.ItemArray = columnValuesArray
            ' Rows.Add raises RowChanging and RowChanged with action Add, so the typed events fire
            ' once for each call.
            Me.Rows.Add(rowC_ZaiInyoKamokuListKusKakuchoRow)
            ' The returned row is already in the table, with RowState Added until AcceptChanges.
            Return rowC_ZaiInyoKamokuListKusKakuchoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows, and it makes the new instance through
            ' CreateInstance. That is why the cast to this class holds.
            Dim cln As C_ZaiInyoKamokuListKusKakuchoDataTable = CType(MyBase.Clone, C_ZaiInyoKamokuListKusKakuchoDataTable)
            ' The clone's columns are not the ones this instance cached, so InitVars re-reads them
            ' by name.
            cln.InitVars()
            ' The clone is returned with its column fields pointing at its own columns, not at
            ' this table's.
            Return cln
        End Function

        ''' <summary>
        ''' The returned table comes from the public constructor, so it already has the forty
        ''' columns added by InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this to create an instance of the typed class rather
            ' than a plain DataTable.
            Return New C_ZaiInyoKamokuListKusKakuchoDataTable()
        End Function

        ''' <summary>
        ''' Friend, so code elsewhere in the same assembly can also refresh the cached fields. Clone
        ''' and the serialization constructor call it in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' A lookup by a missing name returns Nothing. The matching Column property then
            ' returns Nothing, and every row accessor for that column fails when it reads
            ' ColumnName.
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            ' Each lookup goes by exact name, so a column whose name was changed is not found here
            ' and its field becomes Nothing.
            Me.columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnKimatsuZandaka = MyBase.Columns("KimatsuZandaka")
            Me.columnShiwakeGokei = MyBase.Columns("ShiwakeGokei")
            Me.columnYochokinKinyuKikanName = MyBase.Columns("YochokinKinyuKikanName")
            Me.columnYochokinShitenName = MyBase.Columns("YochokinShitenName")
            Me.columnYochokinKind = MyBase.Columns("YochokinKind")
            Me.columnYochokinKozaCode = MyBase.Columns("YochokinKozaCode")
            Me.columnYochokinTekiyo = MyBase.Columns("YochokinTekiyo")
            Me.columnUketoriTegataBankName = MyBase.Columns("UketoriTegataBankName")
            Me.columnUketoriTegataShitenName = MyBase.Columns("UketoriTegataShitenName")
            Me.columnUrikakekinAitesakiAddress = MyBase.Columns("UrikakekinAitesakiAddress")
            Me.columnUrikakekinTekiyo = MyBase.Columns("UrikakekinTekiyo")
            Me.columnKaribaraikinAitesakiAddress = MyBase.Columns("KaribaraikinAitesakiAddress")
            Me.columnKaribaraikinKankei = MyBase.Columns("KaribaraikinKankei")
            Me.columnKashitsukekinKankei = MyBase.Columns("KashitsukekinKankei")
            Me.columnKashitsukekinAddress = MyBase.Columns("KashitsukekinAddress")
            Me.columnTanaoroshiTekiyo = MyBase.Columns("TanaoroshiTekiyo")
            Me.columnYukashokenKbn = MyBase.Columns("YukashokenKbn")
            Me.columnYukashokenTekiyo = MyBase.Columns("YukashokenTekiyo")
            Me.columnShiharaiTegataBankName = MyBase.Columns("ShiharaiTegataBankName")
            Me.columnShiharaiTegataShitenName = MyBase.Columns("ShiharaiTegataShitenName")
            Me.columnKaikakekinAitesakiAddress = MyBase.Columns("KaikakekinAitesakiAddress")
            Me.columnKaikakekinTekiyo = MyBase.Columns("KaikakekinTekiyo")
            Me.columnKariukekinAitesakiAddress = MyBase.Columns("KariukekinAitesakiAddress")
            Me.columnKariukekinKankei = MyBase.Columns("KariukekinKankei")
            Me.columnKariirekinKankei = MyBase.Columns("KariirekinKankei")
            Me.columnKariirekinAddress = MyBase.Columns("KariirekinAddress")
            Me.columnChidaiYachinBukkenAddress = MyBase.Columns("ChidaiYachinBukkenAddress")
            Me.columnChidaiYachinKashinushiName = MyBase.Columns("ChidaiYachinKashinushiName")
            Me.columnChidaiYachinKashinushiAddress = MyBase.Columns("ChidaiYachinKashinushiAddress")
            Me.columnChidaiYachinFromTaishoKikanY = MyBase.Columns("ChidaiYachinFromTaishoKikanY")
            Me.columnChidaiYachinFromTaishoKikanM = MyBase.Columns("ChidaiYachinFromTaishoKikanM")
            Me.columnChidaiYachinToTaishoKikanY = MyBase.Columns("ChidaiYachinToTaishoKikanY")
            Me.columnChidaiYachinToTaishoKikanM = MyBase.Columns("ChidaiYachinToTaishoKikanM")
            Me.columnChidaiYachinTekiyo = MyBase.Columns("ChidaiYachinTekiyo")
            Me.columnChidaiYachinFromTaishoKikanEra = MyBase.Columns("ChidaiYachinFromTaishoKikanEra")
            ' Every column that InitClass adds has a lookup here. A column added there needs a
            ' line here too, or its field is not refreshed from the current columns.
            Me.columnChidaiYachinToTaishoKikanEra = MyBase.Columns("ChidaiYachinToTaishoKikanEra")
        End Sub

        ''' <summary>
        ''' Private. It is called from the parameterless constructor, between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ordinal positions that ItemArray
            ' and the value overload of AddC_ZaiInyoKamokuListKusKakuchoRow rely on. Adding or
            ' moving a column here needs the same change in that overload's parameters and array.
            ' No expression is given, so each column is stored, and MappingType.Element writes
            ' each value as a child element in XML.
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add gives each column the next ordinal, so KamokuCode gets 0 and each later
            ' column one more than the one before.
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuHyojiName = New Global.System.Data.DataColumn("KamokuHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 1. String, like every column except the five Integer and two Decimal ones.
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            ' String, unlike the Integer KamokuCode above, so a code such as 007 keeps its leading
            ' zeros.
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 2.
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoHyojiName = New Global.System.Data.DataColumn("HojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 3, the last of the four code and name columns.
            MyBase.Columns.Add(Me.columnHojoHyojiName)
            ' Decimal holds amounts without binary rounding. No scale or precision limit is set,
            ' so 1234.567 is kept as given.
            Me.columnKimatsuZandaka = New Global.System.Data.DataColumn("KimatsuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 4.
            MyBase.Columns.Add(Me.columnKimatsuZandaka)
            Me.columnShiwakeGokei = New Global.System.Data.DataColumn("ShiwakeGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 5. The table enforces no relation between the two Decimal amounts.
            MyBase.Columns.Add(Me.columnShiwakeGokei)
            Me.columnYochokinKinyuKikanName = New Global.System.Data.DataColumn("YochokinKinyuKikanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 6. From here to ChidaiYachinKashinushiAddress, ordinal 32, every column is
            ' String.
            MyBase.Columns.Add(Me.columnYochokinKinyuKikanName)
            Me.columnYochokinShitenName = New Global.System.Data.DataColumn("YochokinShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinShitenName)
            Me.columnYochokinKind = New Global.System.Data.DataColumn("YochokinKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKind)
            Me.columnYochokinKozaCode = New Global.System.Data.DataColumn("YochokinKozaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKozaCode)
            Me.columnYochokinTekiyo = New Global.System.Data.DataColumn("YochokinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinTekiyo)
            Me.columnUketoriTegataBankName = New Global.System.Data.DataColumn("UketoriTegataBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 11.
            MyBase.Columns.Add(Me.columnUketoriTegataBankName)
            Me.columnUketoriTegataShitenName = New Global.System.Data.DataColumn("UketoriTegataShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriTegataShitenName)
            Me.columnUrikakekinAitesakiAddress = New Global.System.Data.DataColumn("UrikakekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekinAitesakiAddress)
            Me.columnUrikakekinTekiyo = New Global.System.Data.DataColumn("UrikakekinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekinTekiyo)
            Me.columnKaribaraikinAitesakiAddress = New Global.System.Data.DataColumn("KaribaraikinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 15. The Address column comes before the Kankei column here, the reverse of
            ' the two pairs that follow.
            MyBase.Columns.Add(Me.columnKaribaraikinAitesakiAddress)
            Me.columnKaribaraikinKankei = New Global.System.Data.DataColumn("KaribaraikinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaribaraikinKankei)
            Me.columnKashitsukekinKankei = New Global.System.Data.DataColumn("KashitsukekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashitsukekinKankei)
            Me.columnKashitsukekinAddress = New Global.System.Data.DataColumn("KashitsukekinAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashitsukekinAddress)
            Me.columnTanaoroshiTekiyo = New Global.System.Data.DataColumn("TanaoroshiTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 19.
            MyBase.Columns.Add(Me.columnTanaoroshiTekiyo)
            Me.columnYukashokenKbn = New Global.System.Data.DataColumn("YukashokenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenKbn)
            Me.columnYukashokenTekiyo = New Global.System.Data.DataColumn("YukashokenTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenTekiyo)
            Me.columnShiharaiTegataBankName = New Global.System.Data.DataColumn("ShiharaiTegataBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTegataBankName)
            Me.columnShiharaiTegataShitenName = New Global.System.Data.DataColumn("ShiharaiTegataShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 23.
            MyBase.Columns.Add(Me.columnShiharaiTegataShitenName)
            Me.columnKaikakekinAitesakiAddress = New Global.System.Data.DataColumn("KaikakekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikakekinAitesakiAddress)
            Me.columnKaikakekinTekiyo = New Global.System.Data.DataColumn("KaikakekinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikakekinTekiyo)
            Me.columnKariukekinAitesakiAddress = New Global.System.Data.DataColumn("KariukekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukekinAitesakiAddress)
            Me.columnKariukekinKankei = New Global.System.Data.DataColumn("KariukekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukekinKankei)
            Me.columnKariirekinKankei = New Global.System.Data.DataColumn("KariirekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariirekinKankei)
            Me.columnKariirekinAddress = New Global.System.Data.DataColumn("KariirekinAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 29, the last column before the ChidaiYachin block.
            MyBase.Columns.Add(Me.columnKariirekinAddress)
            Me.columnChidaiYachinBukkenAddress = New Global.System.Data.DataColumn("ChidaiYachinBukkenAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 30, the first of the ten ChidaiYachin columns.
            MyBase.Columns.Add(Me.columnChidaiYachinBukkenAddress)
            Me.columnChidaiYachinKashinushiName = New Global.System.Data.DataColumn("ChidaiYachinKashinushiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinKashinushiName)
            Me.columnChidaiYachinKashinushiAddress = New Global.System.Data.DataColumn("ChidaiYachinKashinushiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 32, the last String column before the period columns.
            MyBase.Columns.Add(Me.columnChidaiYachinKashinushiAddress)
            ' Year and month are separate Integer columns with no range check. A month of 0 or 13
            ' is stored as given, and From is never compared with To.
            Me.columnChidaiYachinFromTaishoKikanY = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikanY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 33.
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikanY)
            Me.columnChidaiYachinFromTaishoKikanM = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikanM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikanM)
            Me.columnChidaiYachinToTaishoKikanY = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikanY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikanY)
            Me.columnChidaiYachinToTaishoKikanM = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikanM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 36, the last of the four Integer period columns.
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikanM)
            Me.columnChidaiYachinTekiyo = New Global.System.Data.DataColumn("ChidaiYachinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 37.
            MyBase.Columns.Add(Me.columnChidaiYachinTekiyo)
            ' The two Era columns come after ChidaiYachinTekiyo, not next to the Y and M columns
            ' they sit beside in the name.
            Me.columnChidaiYachinFromTaishoKikanEra = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Ordinal 38.
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikanEra)
            Me.columnChidaiYachinToTaishoKikanEra = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Last column added, ordinal 39. The value array of
            ' AddC_ZaiInyoKamokuListKusKakuchoRow must also end with it.
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikanEra)
            ' No AllowDBNull change and no primary key are set anywhere in InitClass. Every column
            ' accepts DBNull, Rows.Find throws MissingPrimaryKeyException, and duplicate
            ' KamokuCode and HojoCode pairs are allowed.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' The row constructor is Friend and needs a DataRowBuilder, so callers obtain a row
        ''' through this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewC_ZaiInyoKamokuListKusKakuchoRow() As C_ZaiInyoKamokuListKusKakuchoRow
            ' The new row is detached until it is added, and every column starts as DBNull.
            Return CType(Me.NewRow, C_ZaiInyoKamokuListKusKakuchoRow)
        End Function

        ''' <summary>
        ''' The base calls this whenever it needs a row object, passing a builder bound to this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow and row loading both go through here, so every row in this table is a
            ' C_ZaiInyoKamokuListKusKakuchoRow. The row constructor's cast relies on this.
            Return New C_ZaiInyoKamokuListKusKakuchoRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class to create and expect in arrays.
            Return GetType(C_ZaiInyoKamokuListKusKakuchoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' MyBase.OnRowChanged raises the untyped RowChanged event. Without this call, that
            ' event would no longer fire for this table.
            MyBase.OnRowChanged(e)
            ' The base call runs first, so DataTable.RowChanged subscribers see the change before
            ' the typed event.
            RaiseEvent C_ZaiInyoKamokuListKusKakuchoRowChanged(Me, New C_ZaiInyoKamokuListKusKakuchoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuListKusKakuchoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Untyped RowChanging handlers run here first. One that throws stops the change before
            ' the typed event is raised.
            MyBase.OnRowChanging(e)
            ' An exception from a typed RowChanging handler propagates out of the change and stops
            ' it.
            RaiseEvent C_ZaiInyoKamokuListKusKakuchoRowChanging(Me, New C_ZaiInyoKamokuListKusKakuchoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuListKusKakuchoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Untyped RowDeleted handlers run here, before the typed event.
            MyBase.OnRowDeleted(e)
            ' After deletion the row's current values cannot be read. Handlers should use RowState
            ' or the Original version.
            RaiseEvent C_ZaiInyoKamokuListKusKakuchoRowDeleted(Me, New C_ZaiInyoKamokuListKusKakuchoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuListKusKakuchoRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Untyped RowDeleting handlers run here first. One that throws stops the deletion
            ' before the typed event.
            MyBase.OnRowDeleting(e)
            ' Values are still readable here, before the row is marked Deleted.
            RaiseEvent C_ZaiInyoKamokuListKusKakuchoRowDeleting(Me, New C_ZaiInyoKamokuListKusKakuchoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuListKusKakuchoRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row passed in must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveC_ZaiInyoKamokuListKusKakuchoRow(ByVal row As C_ZaiInyoKamokuListKusKakuchoRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted. No deletion is
            ' left pending for a later AcceptChanges or update.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Named in XmlSchemaProviderAttribute on the class, so XML serialization calls it to get
        ''' the schema type for this table and to fill xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type returned to the serializer. It receives a sequence of two wildcards
            ' and two fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is built on every call, only for its namespace and schema.
            Dim ds As CZaiInyoKamokuListKusKakuchoData = New CZaiInyoKamokuListKusKakuchoData()
            ' First wildcard: schema content in the XML Schema namespace.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard allows zero or more elements from the XML Schema namespace and
            ' validates them laxly.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how this API expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: the diffgram that carries the rows.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element in the diffgram namespace, the form DataSet
            ' XML takes when it carries row states.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed namespace attribute, holding the dataset's namespace.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes tie the element to this dataset's namespace and to the typed
            ' table class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' Fixed tableTypeName attribute, naming this class.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiInyoKamokuListKusKakuchoDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence is attached only after both wildcards are in it.
            type.Particle = sequence
            ' The dataset's schema is written out and compared byte for byte with any schema that
            ' xs already holds under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the dataset's schema method, an equal schema already registered for the
            ' namespace is not added again.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset's schema once.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                ' s2 is emptied and refilled for each candidate schema.
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once before the loop, because it is the same for every candidate.
                    dsSchema.Write(s1)
                    ' Enumerates only the schemas registered under this target namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate's bytes before the next
                        ' candidate is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are never compared byte by byte, and the
                        ' loop moves to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound, because Write left each one at its end.
                            s1.Position = 0
                            s2.Position = 0

                            ' ReadByte advances both streams together, and the loop stops at the
                            ' end of s1 or at the first pair of bytes that differ. Example: two
                            ' 10-byte schemas that differ in their first byte stop with s1 at
                            ' position 1, so the test below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' A comparison that ran to the end of s1 is taken as a match, and
                            ' dsSchema is not added.
                            If (s1.Position = s1.Length) Then
                                ' Returning inside Try still runs the Finally block, so both
                                ' streams are closed.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every path: early Return, normal
                    ' exit or exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no registered schema matched.
            xs.Add(dsSchema)
            ' Returned after dsSchema has been added to xs.
            Return type
        End Function
    End Class

End Class
