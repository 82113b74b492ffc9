Partial Public Class CZaiFurikaeInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiFurikaeInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiFurikaeInfoRow)
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnTanitsuFukugoKbn As Global.System.Data.DataColumn
        
        Private columnKariTanitsuUIKanriID As Global.System.Data.DataColumn
        
        Private columnKariDeleteKbn As Global.System.Data.DataColumn
        
        Private columnKariInputSortNumber As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKariShohizeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnKariShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        Private columnKariTekiyo As Global.System.Data.DataColumn
        
        Private columnKariKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnKariFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnKariTokureiName As Global.System.Data.DataColumn
        
        Private columnKariIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnKariIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        Private columnKashiTanitsuUIKanriID As Global.System.Data.DataColumn
        
        Private columnKashiDeleteKbn As Global.System.Data.DataColumn
        
        Private columnKashiInputSortNumber As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiTekiyo As Global.System.Data.DataColumn
        
        Private columnKashiKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnKashiFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnKashiTokureiName As Global.System.Data.DataColumn
        
        Private columnKashiIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnKashiIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiShohizeiTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiShohizeiTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiShohizeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiShohizeiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKakuninMarkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKakuninMarkName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiFusenColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiFusenColorKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiTokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiIsZeigakuOverWriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiIsZeigakuOverWrite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiIsZeigakuDenpyoOmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiIsZeigakuDenpyoOmit
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiFurikaeInfoRow
            Get
                Return CType(Me.Rows(index),C_ZaiFurikaeInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiFurikaeInfoRowChanging As C_ZaiFurikaeInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiFurikaeInfoRowChanged As C_ZaiFurikaeInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiFurikaeInfoRowDeleting As C_ZaiFurikaeInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiFurikaeInfoRowDeleted As C_ZaiFurikaeInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiFurikaeInfoRow(ByVal row As C_ZaiFurikaeInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiFurikaeInfoRow( _
                    ByVal MeisaiID As Integer,  _
                    ByVal TanitsuFukugoKbn As Integer,  _
                    ByVal KariTanitsuUIKanriID As Integer,  _
                    ByVal KariDeleteKbn As Boolean,  _
                    ByVal KariInputSortNumber As Integer,  _
                    ByVal KariKamokuNaibuID As Integer,  _
                    ByVal KariHojoNaibuID As Integer,  _
                    ByVal KariBumonNaibuID As Integer,  _
                    ByVal KariKamokuCode As Integer,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KariBumonCode As String,  _
                    ByVal KariInputKbn As String,  _
                    ByVal KariZeiritsuKbn As String,  _
                    ByVal KariKazeiKbn As Integer,  _
                    ByVal KariSeikyuKbn As String,  _
                    ByVal KariKamokuName As String,  _
                    ByVal KariHojoName As String,  _
                    ByVal KariInputKbnName As String,  _
                    ByVal KariZeiritsuKbnName As String,  _
                    ByVal KariKazeiKbnName As String,  _
                    ByVal KariSeikyuKbnCode As Integer,  _
                    ByVal KariSeikyuKbnName As String,  _
                    ByVal KariShohizeiTorihikiKbn As String,  _
                    ByVal KariShohizeiKingaku As Decimal,  _
                    ByVal KariKingaku As Decimal,  _
                    ByVal KariTekiyo As String,  _
                    ByVal KariKakuninMarkName As String,  _
                    ByVal KariFusenColorKbn As String,  _
                    ByVal KariTokureiName As String,  _
                    ByVal KariIsZeigakuOverWrite As Boolean,  _
                    ByVal KariIsZeigakuDenpyoOmit As Boolean,  _
                    ByVal KashiTanitsuUIKanriID As Integer,  _
                    ByVal KashiDeleteKbn As Boolean,  _
                    ByVal KashiInputSortNumber As Integer,  _
                    ByVal KashiKamokuNaibuID As Integer,  _
                    ByVal KashiHojoNaibuID As Integer,  _
                    ByVal KashiBumonNaibuID As Integer,  _
                    ByVal KashiKamokuCode As Integer,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal KashiBumonCode As String,  _
                    ByVal KashiInputKbn As String,  _
                    ByVal KashiZeiritsuKbn As String,  _
                    ByVal KashiKazeiKbn As Integer,  _
                    ByVal KashiSeikyuKbnCode As Integer,  _
                    ByVal KashiSeikyuKbn As String,  _
                    ByVal KashiKamokuName As String,  _
                    ByVal KashiHojoName As String,  _
                    ByVal KashiInputKbnName As String,  _
                    ByVal KashiZeiritsuKbnName As String,  _
                    ByVal KashiKazeiKbnName As String,  _
                    ByVal KashiSeikyuKbnName As String,  _
                    ByVal KashiShohizeiTorihikiKbn As String,  _
                    ByVal KashiShohizeiKingaku As Decimal,  _
                    ByVal KashiKingaku As Decimal,  _
                    ByVal KashiTekiyo As String,  _
                    ByVal KashiKakuninMarkName As String,  _
                    ByVal KashiFusenColorKbn As String,  _
                    ByVal KashiTokureiName As String,  _
                    ByVal KashiIsZeigakuOverWrite As Boolean,  _
                    ByVal KashiIsZeigakuDenpyoOmit As Boolean) As C_ZaiFurikaeInfoRow
            Dim rowC_ZaiFurikaeInfoRow As C_ZaiFurikaeInfoRow = CType(Me.NewRow,C_ZaiFurikaeInfoRow)
            Dim columnValuesArray() As Object = New Object() {MeisaiID, TanitsuFukugoKbn, KariTanitsuUIKanriID, KariDeleteKbn, KariInputSortNumber, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKamokuCode, KariHojoCode, KariBumonCode, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KariKamokuName, KariHojoName, KariInputKbnName, KariZeiritsuKbnName, KariKazeiKbnName, KariSeikyuKbnCode, KariSeikyuKbnName, KariShohizeiTorihikiKbn, KariShohizeiKingaku, KariKingaku, KariTekiyo, KariKakuninMarkName, KariFusenColorKbn, KariTokureiName, KariIsZeigakuOverWrite, KariIsZeigakuDenpyoOmit, KashiTanitsuUIKanriID, KashiDeleteKbn, KashiInputSortNumber, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKamokuCode, KashiHojoCode, KashiBumonCode, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbnCode, KashiSeikyuKbn, KashiKamokuName, KashiHojoName, KashiInputKbnName, KashiZeiritsuKbnName, KashiKazeiKbnName, KashiSeikyuKbnName, KashiShohizeiTorihikiKbn, KashiShohizeiKingaku, KashiKingaku, KashiTekiyo, KashiKakuninMarkName, KashiFusenColorKbn, KashiTokureiName, KashiIsZeigakuOverWrite, KashiIsZeigakuDenpyoOmit}
            rowC_ZaiFurikaeInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiFurikaeInfoRow)
            Return rowC_ZaiFurikaeInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMeisaiID(ByVal MeisaiID As Integer) As C_ZaiFurikaeInfoRow
            Return CType(Me.Rows.Find(New Object() {MeisaiID}),C_ZaiFurikaeInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiFurikaeInfoDataTable = CType(MyBase.Clone,C_ZaiFurikaeInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiFurikaeInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnTanitsuFukugoKbn = MyBase.Columns("TanitsuFukugoKbn")
            Me.columnKariTanitsuUIKanriID = MyBase.Columns("KariTanitsuUIKanriID")
            Me.columnKariDeleteKbn = MyBase.Columns("KariDeleteKbn")
            Me.columnKariInputSortNumber = MyBase.Columns("KariInputSortNumber")
            Me.columnKariKamokuNaibuID = MyBase.Columns("KariKamokuNaibuID")
            Me.columnKariHojoNaibuID = MyBase.Columns("KariHojoNaibuID")
            Me.columnKariBumonNaibuID = MyBase.Columns("KariBumonNaibuID")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariInputKbnName = MyBase.Columns("KariInputKbnName")
            Me.columnKariZeiritsuKbnName = MyBase.Columns("KariZeiritsuKbnName")
            Me.columnKariKazeiKbnName = MyBase.Columns("KariKazeiKbnName")
            Me.columnKariSeikyuKbnCode = MyBase.Columns("KariSeikyuKbnCode")
            Me.columnKariSeikyuKbnName = MyBase.Columns("KariSeikyuKbnName")
            Me.columnKariShohizeiTorihikiKbn = MyBase.Columns("KariShohizeiTorihikiKbn")
            Me.columnKariShohizeiKingaku = MyBase.Columns("KariShohizeiKingaku")
            Me.columnKariKingaku = MyBase.Columns("KariKingaku")
            Me.columnKariTekiyo = MyBase.Columns("KariTekiyo")
            Me.columnKariKakuninMarkName = MyBase.Columns("KariKakuninMarkName")
            Me.columnKariFusenColorKbn = MyBase.Columns("KariFusenColorKbn")
            Me.columnKariTokureiName = MyBase.Columns("KariTokureiName")
            Me.columnKariIsZeigakuOverWrite = MyBase.Columns("KariIsZeigakuOverWrite")
            Me.columnKariIsZeigakuDenpyoOmit = MyBase.Columns("KariIsZeigakuDenpyoOmit")
            Me.columnKashiTanitsuUIKanriID = MyBase.Columns("KashiTanitsuUIKanriID")
            Me.columnKashiDeleteKbn = MyBase.Columns("KashiDeleteKbn")
            Me.columnKashiInputSortNumber = MyBase.Columns("KashiInputSortNumber")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbnCode = MyBase.Columns("KashiSeikyuKbnCode")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiInputKbnName = MyBase.Columns("KashiInputKbnName")
            Me.columnKashiZeiritsuKbnName = MyBase.Columns("KashiZeiritsuKbnName")
            Me.columnKashiKazeiKbnName = MyBase.Columns("KashiKazeiKbnName")
            Me.columnKashiSeikyuKbnName = MyBase.Columns("KashiSeikyuKbnName")
            Me.columnKashiShohizeiTorihikiKbn = MyBase.Columns("KashiShohizeiTorihikiKbn")
            Me.columnKashiShohizeiKingaku = MyBase.Columns("KashiShohizeiKingaku")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
            Me.columnKashiTekiyo = MyBase.Columns("KashiTekiyo")
            Me.columnKashiKakuninMarkName = MyBase.Columns("KashiKakuninMarkName")
            Me.columnKashiFusenColorKbn = MyBase.Columns("KashiFusenColorKbn")
            Me.columnKashiTokureiName = MyBase.Columns("KashiTokureiName")
            Me.columnKashiIsZeigakuOverWrite = MyBase.Columns("KashiIsZeigakuOverWrite")
            Me.columnKashiIsZeigakuDenpyoOmit = MyBase.Columns("KashiIsZeigakuDenpyoOmit")
        End Sub
        
    End Class
    
End Class
