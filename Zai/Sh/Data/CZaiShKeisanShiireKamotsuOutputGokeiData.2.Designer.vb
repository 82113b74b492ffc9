Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
        
        Private columnZeiritsu As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnNationalTexRate As Global.System.Data.DataColumn
        
        Private columnIsReducedTax As Global.System.Data.DataColumn
        
        Private columnShinkyuLabel As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiShiire As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKaShiire As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeinukiKingakuKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeinukiKingakuHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeinukiKingakuKazeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiHenkan As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiTanaoroshi As Global.System.Data.DataColumn
        
        Private columnKojoShohizeigaku As Global.System.Data.DataColumn
        
        Private columnKokuzeiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnKokuzeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnKokuzeiKazeiHiKazeiKamotsu As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazeiTokushi As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiTokushi As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuHiKazeiTokushi As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiTokushi As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazeiHiKazeiTokushi As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiTokushi As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazeiTokuhen As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiTokuhen As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuHiKazeiTokuhen As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiTokuhen As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazeiHiKazeiTokuhen As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiTokuhen As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiKojo80 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKaKojo80 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiHenkan80 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiKojo70 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKaKojo70 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiHenkan70 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiKojo50 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKaKojo50 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiHenkan50 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiKojo30 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKaKojo30 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnZeikomiKingakuKazeiHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiHenkan30 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputGokeiRowChanging As C_ZaiShKeisanShiireKamotsuOutputGokeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputGokeiRowChanged As C_ZaiShKeisanShiireKamotsuOutputGokeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputGokeiRowDeleting As C_ZaiShKeisanShiireKamotsuOutputGokeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputGokeiRowDeleted As C_ZaiShKeisanShiireKamotsuOutputGokeiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiShKeisanShiireKamotsuOutputGokei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalTexRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalTexRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReducedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReducedTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShinkyuLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkyuLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiHiKaazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiHiKaazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKazeiHiKaazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKazeiHiKaazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKazeiHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKazeiHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKazeiHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKazeiHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiKingakuKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiKingakuKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiKingakuHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiKingakuHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiKingakuKazeiHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiKingakuKazeiHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuHiKazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuKazeiHiKaShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKazeiHiKaShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiHiKaazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiHiKaazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiHiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiHiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiHiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiHiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKazeiHiKaazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKazeiHiKaazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKazeiHiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKazeiHiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKazeiHiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKazeiHiKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiKingakuKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiKingakuKazeiKamotsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiKingakuHiKazeiKamotsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiKingakuHiKazeiKamotsu
            End Get
        End Property
        
    End Class
    
End Class
