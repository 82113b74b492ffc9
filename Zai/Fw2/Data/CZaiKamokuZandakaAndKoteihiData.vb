'******************************************************************************
'*  CZaiKamokuZandakaAndKoteihiData
'*
'* 機能:   財務会計１科目別固定費額計算表用ＤataＣlass
'******************************************************************************
Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits DataSet

    Partial Public Class C_ZaiKamokuZandakaAndKoteihiDataTable
        Inherits DataTable
        Implements IEnumerable

#Region "列定義"
        ''' <summary>
        ''' Each accessor in this region hands back the DataColumn object held in its backing field
        ''' rather than a cell value, so a caller can index a row with it
        ''' (row(table.Koteihi1Column)) and skip the lookup by column name. Each call returns the
        ''' same instance the field holds, and Nothing if the field is still unset. A DataRow
        ''' indexer given Nothing throws ArgumentNullException, so a read through an unset accessor
        ''' fails at the row, not here.
        ''' </summary>
        Friend ReadOnly Property KashikataHasseiGaku7KessanNashiColumn() As DataColumn
            Get
                ' ReadOnly stops callers from swapping the column, but the DataColumn it returns
                ' is still mutable. Changing its ColumnName, DataType or AllowDBNull through this
                ' reference changes the live table schema for every row.
                Return Me.columnKashikataHasseiGaku7KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' From number 8 onward, each KessanNashi number has the same eight accessors in the same
        ''' order: KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka, Koteihi, Hendohi,
        ''' KoteihiRuikei, HendohiRuikei. For 7, the set runs from KashikataHasseiGaku to the end of
        ''' that sequence.
        ''' </summary>
        Friend ReadOnly Property HasseiGaku7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku7KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' The accessors are Friend, so only code in the same assembly can reach the DataColumn
        ''' objects. Outside callers see rows through the public Item indexer and the row type
        ''' instead.
        ''' </summary>
        Friend ReadOnly Property Zandaka7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka7KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' A new column accessor for this region needs the same shape: a Friend ReadOnly property
        ''' returning a private field of type DataColumn. Without that, callers using the
        ''' DataColumn-keyed row indexer cannot address it.
        ''' </summary>
        Friend ReadOnly Property Koteihi7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi7KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' KoteihiRuikei7KessanNashi and HendohiRuikei7KessanNashi sit beside the per-number
        ''' Koteihi7KessanNashi and Hendohi7KessanNashi columns as separate columns. Nothing in
        ''' these accessors derives one from the other; any arithmetic linking them happens wherever
        ''' the cells are written.
        ''' </summary>
        Friend ReadOnly Property KoteihiRuikei7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei7KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei7KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei7KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Number 8 of the KessanNashi set starts here with the first of its eight accessors,
        ''' following the same order as 7.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku8KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' The Zandaka and HasseiGaku accessors for a number are independent columns. Reading one
        ''' through its DataColumn never triggers a computation of the other here.
        ''' </summary>
        Friend ReadOnly Property Zandaka8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Koteihi8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei8KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei8KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei8KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Number 9 of the KessanNashi set begins here, in the same eight-accessor order.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Koteihi9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei9KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei9KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei9KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Number 10 of the KessanNashi set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Koteihi10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei10KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei10KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei10KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Number 11 of the KessanNashi set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Koteihi11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei11KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei11KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei11KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Number 12 of the KessanNashi set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Koteihi12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei12KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei12KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei12KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' Number 13 of the KessanNashi set begins here. It is the last KessanNashi group declared
        ''' in this region, after which the unsuffixed accessors restart at number 1.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHasseiGaku13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Zandaka13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnZandaka13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Koteihi13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihi13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property Hendohi13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohi13KessanNashi
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnKoteihiRuikei13KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' HendohiRuikei13KessanNashi closes the KessanNashi accessors. Properties declared after
        ''' this point have no suffix and cover numbers 1 through 13 in full.
        ''' </summary>
        Friend ReadOnly Property HendohiRuikei13KessanNashiColumn() As DataColumn
            Get
                Return Me.columnHendohiRuikei13KessanNashi
            End Get
        End Property

        ''' <summary>
        ''' The unsuffixed accessors start here and repeat the eight-column pattern for every number
        ''' from 1 to 13, giving 104 properties. The order in which properties are declared has no
        ''' effect on column order in the table, which depends only on the order columns are added
        ''' to its Columns collection.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku1Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku1Column() As DataColumn
            Get
                Return Me.columnHasseiGaku1
            End Get
        End Property

        ''' <summary>
        ''' Zandaka1 and the other unsuffixed columns are distinct DataColumn objects from their
        ''' KessanNashi namesakes at the same number (for example Zandaka7 versus
        ''' Zandaka7KessanNashi). Writing one never updates the other.
        ''' </summary>
        Friend ReadOnly Property Zandaka1Column() As DataColumn
            Get
                Return Me.columnZandaka1
            End Get
        End Property

        Friend ReadOnly Property Koteihi1Column() As DataColumn
            Get
                Return Me.columnKoteihi1
            End Get
        End Property

        Friend ReadOnly Property Hendohi1Column() As DataColumn
            Get
                Return Me.columnHendohi1
            End Get
        End Property

        ''' <summary>
        ''' KoteihiRuikei1 is the first of the Ruikei columns in the unsuffixed run. Like every
        ''' accessor here, it only exposes the column; whether a later number's Ruikei value
        ''' includes earlier numbers is decided by the code that fills the rows.
        ''' </summary>
        Friend ReadOnly Property KoteihiRuikei1Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei1
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei1Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei1
            End Get
        End Property

        ''' <summary>
        ''' Number 2 of the unsuffixed set begins here. Each number from here to 13 repeats the
        ''' eight accessors in the same order as number 1, so a caller can locate a column by number
        ''' and position in the set.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku2Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku2Column() As DataColumn
            Get
                Return Me.columnHasseiGaku2
            End Get
        End Property

        Friend ReadOnly Property Zandaka2Column() As DataColumn
            Get
                Return Me.columnZandaka2
            End Get
        End Property

        Friend ReadOnly Property Koteihi2Column() As DataColumn
            Get
                Return Me.columnKoteihi2
            End Get
        End Property

        Friend ReadOnly Property Hendohi2Column() As DataColumn
            Get
                Return Me.columnHendohi2
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei2Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei2
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei2Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei2
            End Get
        End Property

        ''' <summary>
        ''' Number 3 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku3Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku3Column() As DataColumn
            Get
                Return Me.columnHasseiGaku3
            End Get
        End Property

        Friend ReadOnly Property Zandaka3Column() As DataColumn
            Get
                Return Me.columnZandaka3
            End Get
        End Property

        Friend ReadOnly Property Koteihi3Column() As DataColumn
            Get
                Return Me.columnKoteihi3
            End Get
        End Property

        Friend ReadOnly Property Hendohi3Column() As DataColumn
            Get
                Return Me.columnHendohi3
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei3Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei3
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei3Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei3
            End Get
        End Property

        ''' <summary>
        ''' Number 4 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku4Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku4Column() As DataColumn
            Get
                Return Me.columnHasseiGaku4
            End Get
        End Property

        Friend ReadOnly Property Zandaka4Column() As DataColumn
            Get
                Return Me.columnZandaka4
            End Get
        End Property

        Friend ReadOnly Property Koteihi4Column() As DataColumn
            Get
                Return Me.columnKoteihi4
            End Get
        End Property

        Friend ReadOnly Property Hendohi4Column() As DataColumn
            Get
                Return Me.columnHendohi4
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei4Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei4
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei4Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei4
            End Get
        End Property

        ''' <summary>
        ''' Number 5 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku5Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku5Column() As DataColumn
            Get
                Return Me.columnHasseiGaku5
            End Get
        End Property

        Friend ReadOnly Property Zandaka5Column() As DataColumn
            Get
                Return Me.columnZandaka5
            End Get
        End Property

        Friend ReadOnly Property Koteihi5Column() As DataColumn
            Get
                Return Me.columnKoteihi5
            End Get
        End Property

        Friend ReadOnly Property Hendohi5Column() As DataColumn
            Get
                Return Me.columnHendohi5
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei5Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei5
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei5Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei5
            End Get
        End Property

        ''' <summary>
        ''' Number 6 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku6Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku6Column() As DataColumn
            Get
                Return Me.columnHasseiGaku6
            End Get
        End Property

        Friend ReadOnly Property Zandaka6Column() As DataColumn
            Get
                Return Me.columnZandaka6
            End Get
        End Property

        Friend ReadOnly Property Koteihi6Column() As DataColumn
            Get
                Return Me.columnKoteihi6
            End Get
        End Property

        Friend ReadOnly Property Hendohi6Column() As DataColumn
            Get
                Return Me.columnHendohi6
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei6Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei6
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei6Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei6
            End Get
        End Property

        ''' <summary>
        ''' Number 7 of the unsuffixed set begins here. Numbers 7 to 13 exist in both the unsuffixed
        ''' and the KessanNashi forms, so a caller picking a column for one of these numbers must
        ''' choose the suffix deliberately.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku7Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku7Column() As DataColumn
            Get
                Return Me.columnHasseiGaku7
            End Get
        End Property

        Friend ReadOnly Property Zandaka7Column() As DataColumn
            Get
                Return Me.columnZandaka7
            End Get
        End Property

        Friend ReadOnly Property Koteihi7Column() As DataColumn
            Get
                Return Me.columnKoteihi7
            End Get
        End Property

        Friend ReadOnly Property Hendohi7Column() As DataColumn
            Get
                Return Me.columnHendohi7
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei7Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei7
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei7Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei7
            End Get
        End Property

        ''' <summary>
        ''' Number 8 of the unsuffixed set begins here, paired with the KessanNashi number 8 columns
        ''' above.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku8Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku8Column() As DataColumn
            Get
                Return Me.columnHasseiGaku8
            End Get
        End Property

        Friend ReadOnly Property Zandaka8Column() As DataColumn
            Get
                Return Me.columnZandaka8
            End Get
        End Property

        Friend ReadOnly Property Koteihi8Column() As DataColumn
            Get
                Return Me.columnKoteihi8
            End Get
        End Property

        Friend ReadOnly Property Hendohi8Column() As DataColumn
            Get
                Return Me.columnHendohi8
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei8Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei8
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei8Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei8
            End Get
        End Property

        ''' <summary>
        ''' Number 9 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku9Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku9Column() As DataColumn
            Get
                Return Me.columnHasseiGaku9
            End Get
        End Property

        Friend ReadOnly Property Zandaka9Column() As DataColumn
            Get
                Return Me.columnZandaka9
            End Get
        End Property

        Friend ReadOnly Property Koteihi9Column() As DataColumn
            Get
                Return Me.columnKoteihi9
            End Get
        End Property

        Friend ReadOnly Property Hendohi9Column() As DataColumn
            Get
                Return Me.columnHendohi9
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei9Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei9
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei9Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei9
            End Get
        End Property

        ''' <summary>
        ''' Number 10 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku10Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku10Column() As DataColumn
            Get
                Return Me.columnHasseiGaku10
            End Get
        End Property

        Friend ReadOnly Property Zandaka10Column() As DataColumn
            Get
                Return Me.columnZandaka10
            End Get
        End Property

        Friend ReadOnly Property Koteihi10Column() As DataColumn
            Get
                Return Me.columnKoteihi10
            End Get
        End Property

        Friend ReadOnly Property Hendohi10Column() As DataColumn
            Get
                Return Me.columnHendohi10
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei10Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei10
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei10Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei10
            End Get
        End Property

        ''' <summary>
        ''' Number 11 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku11Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku11Column() As DataColumn
            Get
                Return Me.columnHasseiGaku11
            End Get
        End Property

        Friend ReadOnly Property Zandaka11Column() As DataColumn
            Get
                Return Me.columnZandaka11
            End Get
        End Property

        Friend ReadOnly Property Koteihi11Column() As DataColumn
            Get
                Return Me.columnKoteihi11
            End Get
        End Property

        Friend ReadOnly Property Hendohi11Column() As DataColumn
            Get
                Return Me.columnHendohi11
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei11Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei11
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei11Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei11
            End Get
        End Property

        ''' <summary>
        ''' Number 12 of the unsuffixed set begins here.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku12Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku12Column() As DataColumn
            Get
                Return Me.columnHasseiGaku12
            End Get
        End Property

        Friend ReadOnly Property Zandaka12Column() As DataColumn
            Get
                Return Me.columnZandaka12
            End Get
        End Property

        Friend ReadOnly Property Koteihi12Column() As DataColumn
            Get
                Return Me.columnKoteihi12
            End Get
        End Property

        Friend ReadOnly Property Hendohi12Column() As DataColumn
            Get
                Return Me.columnHendohi12
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei12Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei12
            End Get
        End Property

        Friend ReadOnly Property HendohiRuikei12Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei12
            End Get
        End Property

        ''' <summary>
        ''' Number 13 of the unsuffixed set begins here, the last number in both runs.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property KashikataHasseiGaku13Column() As DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property HasseiGaku13Column() As DataColumn
            Get
                Return Me.columnHasseiGaku13
            End Get
        End Property

        Friend ReadOnly Property Zandaka13Column() As DataColumn
            Get
                Return Me.columnZandaka13
            End Get
        End Property

        Friend ReadOnly Property Koteihi13Column() As DataColumn
            Get
                Return Me.columnKoteihi13
            End Get
        End Property

        Friend ReadOnly Property Hendohi13Column() As DataColumn
            Get
                Return Me.columnHendohi13
            End Get
        End Property

        Friend ReadOnly Property KoteihiRuikei13Column() As DataColumn
            Get
                Return Me.columnKoteihiRuikei13
            End Get
        End Property

        ''' <summary>
        ''' HendohiRuikei13 is the final column accessor. A fourteenth number would need eight new
        ''' fields and eight new properties following the same pattern in both runs.
        ''' </summary>
        Friend ReadOnly Property HendohiRuikei13Column() As DataColumn
            Get
                Return Me.columnHendohiRuikei13
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Default indexer giving typed access: table(0) returns the first row already cast, so
        ''' callers avoid casting each DataRow themselves. The index is zero-based over the Rows
        ''' collection in its current order. An index below zero, or equal to or above Rows.Count,
        ''' makes the Rows indexer throw IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiKamokuZandakaAndKoteihiRow
            Get
                ' The CType is a reference conversion, so it succeeds only when the stored row
                ' really is a C_ZaiKamokuZandakaAndKoteihiRow. A plain DataRow placed in the
                ' collection would make this throw InvalidCastException instead of returning
                ' Nothing.
                Return CType(Me.Rows(index), C_ZaiKamokuZandakaAndKoteihiRow)
            End Get
        End Property

        ''' <summary>
        ''' The four events share one handler type, so a single handler method can subscribe to all
        ''' of them. Changed and Deleted follow a completed change, while Changing and Deleting come
        ''' before it, matching the naming of the DataTable row events.
        ''' </summary>
        Public Event C_ZaiKamokuZandakaAndKoteihiRowChanged As C_ZaiKamokuZandakaAndKoteihiRowChangeEventHandler

        ''' <summary>
        ''' A Changing handler runs before the change it reports. Subscribers that need the final
        ''' cell values should use the Changed event instead.
        ''' </summary>
        Public Event C_ZaiKamokuZandakaAndKoteihiRowChanging As C_ZaiKamokuZandakaAndKoteihiRowChangeEventHandler

        ''' <summary>
        ''' A Deleted handler sees a row whose state is Deleted. Reading its current values then
        ''' throws DeletedRowInaccessibleException, so handlers must read DataRowVersion.Original if
        ''' they need the old data.
        ''' </summary>
        Public Event C_ZaiKamokuZandakaAndKoteihiRowDeleted As C_ZaiKamokuZandakaAndKoteihiRowChangeEventHandler

        ''' <summary>
        ''' Deleting is the point where a handler can still read a row's current values before the
        ''' row is marked deleted.
        ''' </summary>
        Public Event C_ZaiKamokuZandakaAndKoteihiRowDeleting As C_ZaiKamokuZandakaAndKoteihiRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing typed row to this table. The row must have been created from this table
        ''' (for example via NewRow) and must not already belong to any table.
        ''' </summary>
        Public Overloads Sub AddC_ZaiKamokuZandakaAndKoteihiRow(ByVal row As C_ZaiKamokuZandakaAndKoteihiRow)
            ' Rows.Add enforces the table's rules when it runs. Nothing throws
            ' ArgumentNullException, a row already in this or another table throws
            ' ArgumentException, and a row breaking a unique constraint or leaving a non-null
            ' column empty throws ConstraintException or NoNullAllowedException. On success, the
            ' row's state becomes Added.
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
