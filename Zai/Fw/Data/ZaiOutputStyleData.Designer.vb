Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Partial Public Class ZaiOutputStyleData
    Inherits DataSet

    <Serializable()>
    <System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")>
    Partial Public Class M_ZaiOutputStyleDataTable
        Inherits TypedTableBase(Of M_ZaiOutputStyleRow)

        Private columnJimushoID As DataColumn

        Private columnNaibuID As DataColumn

        Private columnNikkiChangePageMonthlyKbn As DataColumn

        Private columnNikkiDenpyoNumberKbn As DataColumn

        Private columnNikkiKamokuCodeKbn As DataColumn

        Private columnNikkiHojoCodeKbn As DataColumn

        Private columnNikkiKazeiKbnOutputKbn As DataColumn

        Private columnNikkiKazeiKbnFukazeiOutputKbn As DataColumn

        Private columnMotoPaperKbn As DataColumn

        Private columnMotoRuikeiKbn As DataColumn

        Private columnMotoFukugoKanjoKbn As DataColumn

        Private columnMotoFurikaeMeisaiKbn As DataColumn

        Private columnMotoTorihikiNashiKamokuKbn As DataColumn

        Private columnMotoTorihikiNashiHojoKbn As DataColumn

        Private columnMotoChangePageMonthlyKbn As DataColumn

        Private columnMotoPageRenbanKbn As DataColumn

        Private columnMotoDenpyoNumberKbn As DataColumn

        Private columnMotoKamokuCodeKbn As DataColumn

        Private columnMotoBumonCodeKbn As DataColumn

        Private columnMotoKamokuIndexKbn As DataColumn

        Private columnMotoAiteShokuchiKbn As DataColumn

        Private columnMotoAiteHojoNameKbn As DataColumn

        Private columnMotoShohizeiOutputKbn As DataColumn

        Private columnMotoKazeiKbnOutputKbn As DataColumn

        Private columnMotoKazeiKbnRyakuShikiOutputKbn As DataColumn

        Private columnMotoMiseiProjectMeisaiKbn As DataColumn

        Private columnShisanhyoPaperKbn As DataColumn

        Private columnShisanhyoZandakaNashiKamokuKbn As DataColumn

        Private columnShisanhyoPrintYoyakuTaniKbn As DataColumn

        Private columnShisanhyoPrintYoyakuKessanSiwakeKbn As DataColumn

        Private columnShisanhyoGensonSonshituKbn As DataColumn

        Private columnShisanhyoSonekiKariKashiKbn As DataColumn

        Private columnShisanhyoHojoMeisaiKbn As DataColumn

        Private columnShisanhyoZandakaNashiHojoKbn As DataColumn

        Private columnShisanhyoRedKouseihiKbn As DataColumn

        Private columnShisanhyoFukugokanjoKbn As DataColumn

        Private columnShisanhyoGyokanKbn As DataColumn

        Private columnFusenCheckKbn As DataColumn

        Private columnColorKbn As DataColumn

        Private columnKomonsakiNumberOutputKbn As DataColumn

        Private columnJimushoNameOutputKbn As DataColumn

        Private columnKamokuCodeOutputKbn As DataColumn

        Private columnKoseihiOutputKbn As DataColumn

        Private columnShisanhyoUchiwakeOutputBashoKbn As DataColumn

        Private columnFurikaeKomonNameKbn As DataColumn

        Private columnFurikaeDenBngKbn As DataColumn

        Private columnFurikaeKamokuCodeKbn As DataColumn

        Private columnFurikaeBumonCodeKbn As DataColumn

        Private columnFurikaeKazeiKbn As DataColumn

        Private columnFurikaeOutputKbn As DataColumn

        Private columnFurikaeFukugokanjoKbn As DataColumn

        Private columnFurikaeZeikomiDenKbn As DataColumn

        Private columnShosaiSeizogenkaHyodai As DataColumn

        Private columnShosaiFugoKbn As DataColumn

        Private columnNikiHikakuShisanhyoZandakaNashiKamokuKbn As DataColumn

        Private columnNikiHikakuShisanhyoGensonSonshitsuKbn As DataColumn

        Private columnNikiHikakuShisanhyoSonnekiKariKashiKbn As DataColumn

        Private columnNikiHikakuShisanhyoFukugokanjoKbn As DataColumn

        Private columnNikiHikakuShisanhyoHojoMeisaiKbn As DataColumn

        Private columnNikiHikakuShisanhyoZandakaNashiHojoKbn As DataColumn

        Private columnNikiHikakuShisanhyoKomonsakiNumberOutputKbn As DataColumn

        Private columnNikiHikakuShisanhyoJimushoNameOutputKbn As DataColumn

        Private columnShKeisanUchiHojoMeisaiOutputKbn As DataColumn

        Private columnShKeisanUchiZeigaiPLKamokuOutputKbn As DataColumn

        Private columnShKeisanUchiAmikakeOutputKbn As DataColumn

        Private columnShKamokuShukeiHojoMeisaiOutputKbn As DataColumn

        Private columnKessanYoshiShuruiKbn As DataColumn

        Private columnKessanGenkinYokinKbn As DataColumn

        Private columnKessanKashidaoreHikiatekinKbn As DataColumn

        Private columnKessanKoteiShisanKamokuKbn As DataColumn

        Private columnKessanGensonSonshitsuRuikeigakuKbn As DataColumn

        Private columnKessanKaikeiJimushoHyoshiNameKbn As DataColumn

        Private columnKessanHyoshiHyodaiPosKbn As DataColumn

        Private columnKessanshoHyoshiDesignKbn As DataColumn

        Private columnKessanOutPutTypeKbn As DataColumn

        Private columnKessanChukiBesshiKbn As DataColumn

        Private columnKessanKomonsakiNameKbn As DataColumn

        Private columnKessanJigyoNendoKbn As DataColumn

        Private columnKessanKaikeiJimushoNameKbn As DataColumn

        Private columnKessanChukiNumberKbn As DataColumn

        Private columnHikakuKessanYoshiShuruiKbn As DataColumn

        Private columnHikakuKessanTaishoNendo As DataColumn

        Private columnKbHyoshiOutputKbn As DataColumn

        Private columnKbHyoshiName As DataColumn

        Private columnKbHyoshiIchiranOutput As DataColumn

        Private columnKbEigyoShirabeOutputKbn As DataColumn

        Private columnKbEigyoShirabeKessanShiwakeKbn As DataColumn

        Private columnKbKeieiShirabeOutputKbn As DataColumn

        Private columnKbKeieiShirabeRiekiMokuhyoOutput As DataColumn

        Private columnKbKeieiShirabeKessanShiwakeKbn As DataColumn

        Private columnKbShikinguri1OutputKbn As DataColumn

        Private columnKbShikinguri1KessanShiwakeKbn As DataColumn

        Private columnKbShikinguri2OutputKbn As DataColumn

        Private columnKbShikinguri2KessanShiwakeKbn As DataColumn

        Private columnKbRengetsuGenkaiOutputKbn As DataColumn

        Private columnKbRengetsuGenkaiHasseiKbn As DataColumn

        Private columnKbRengetsuGenkaiKessanShiwakeKbn As DataColumn

        Private columnKb5kiGenkaiOutputKbn As DataColumn

        Private columnKb5kiGenkaiZennnenOutput As DataColumn

        Private columnKb5kiGenkaiHasseiKbn As DataColumn

        Private columnKb5kiGenkaiKessanShiwakeKbn As DataColumn

        Private columnKbYoyaku5kiOutputKbn As DataColumn

        Private columnKbYoyaku5kiZennnenOutput As DataColumn

        Private columnKbYoyaku5kiSuseiKijunNen As DataColumn

        Private columnKbYoyaku5kiKessanShiwakeKbn As DataColumn

        Private columnKbRengetsuSonnekiOutputKbn As DataColumn

        Private columnKbRengetsuSonnekiEigyoOutput As DataColumn

        Private columnKbRengetsuSonnekiSeizoOutput As DataColumn

        Private columnKbRengetsuSonnekiKingakuShurui As DataColumn

        Private columnKbRengetsuSonnekiKessanShiwakeKbn As DataColumn

        Private columnRengetsuBSPrintYoyakuKessanShiwakeKbn As DataColumn

        Private columnRengetsuBSPrintYoyakuTanniKbn As DataColumn

        Private columnRengetsuPLPrintYoyakuKessanShiwakeKbn As DataColumn

        Private columnRengetsuPLPrintYoyakuTanniKbn As DataColumn

        Private columnRengetsuPLSeizoGenkaKoseihiBunbo As DataColumn

        Private columnRengetsuPLKessanKingakuOutput As DataColumn

        Private columnYosanKanriHyoPaperKbn As DataColumn

        Private columnYosanKanriHyoSonnekiOutput As DataColumn

        Private columnYosanKanriHyoSeizoOutput As DataColumn

        Private columnYosanKanriHyoKessanShiwakeKbn As DataColumn

        Private columnYosanKanriHyoTanniKbn As DataColumn

        Private columnGokiBSZennnenOutput As DataColumn

        Private columnGokiBSSuseiKijunNen As DataColumn

        Private columnGokiBSKessanShiwakeKbn As DataColumn

        Private columnGokiBSTanniKbn As DataColumn

        Private columnGokiPLZennnenOutput As DataColumn

        Private columnGokiPLSuseiKijunNen As DataColumn

        Private columnGokiPLKessanShiwakeKbn As DataColumn

        Private columnGokiPLTanniKbn As DataColumn

        Private columnSankiPLZennnenOutput As DataColumn

        Private columnSankiPLHasseiKbn As DataColumn

        Private columnSankiPLSeizoGenkaKoseihiBunbo As DataColumn

        Private columnSankiPLKessanShiwakeKbn As DataColumn

        Private columnSankiPLTanniKbn As DataColumn

        Private columnKeieiShindanDaiBunnruiName As DataColumn

        Private columnKeieiShindanShoBunnruiName As DataColumn

        Private columnKeieiShindanKessanShiwakeKbn As DataColumn

        Private columnKeieiShindanTanniKbn As DataColumn

        Private columnKbBunkiGraphOutputKbn As DataColumn

        Private columnBunkiZenkiOutput As DataColumn

        Private columnBunkiTanniKbn As DataColumn

        Private columnBunkiKessanShiwakeKbn As DataColumn

        Private columnKbGyosekiGraphOutputKbn As DataColumn

        Private columnGyosekiYosokuchiKbn As DataColumn

        Private columnGyosekiTanniKbn As DataColumn

        Private columnGyosekiKessanShiwakeKbn As DataColumn

        Private columnKbBSPLKoseiGraphOutputKbn As DataColumn

        Private columnBSPLKoseiTanniKbn As DataColumn

        Private columnBSPLKoseiKessanShiwakeKbn As DataColumn

        Private columnKbSankiBSGraphOutputKbn As DataColumn

        Private columnSankiBSKoseizuZenkiOutput As DataColumn

        Private columnSankiBSKoseizuTanniKbn As DataColumn

        Private columnSankiBSKoseizuKessanShiwakeKbn As DataColumn

        Private columnKbSankiPLGraphOutputKbn As DataColumn

        Private columnSankiPLKoseizuZenkiOutput As DataColumn

        Private columnSankiPLKoseizuTanniKbn As DataColumn

        Private columnSankiPLKoseizuKessanShiwakeKbn As DataColumn

        Private columnKbZchartGraphOutputKbn As DataColumn

        Private columnZchartYosokuchiKbn As DataColumn

        Private columnZchartTanniKbn As DataColumn

        Private columnZchartKessanShiwakeKbn As DataColumn

        Private columnKbTsukibetsuGraphOutputKbn As DataColumn

        Private columnTsukibetsuGraphColorToki As DataColumn

        Private columnTsukibetsuGraphColorZenki As DataColumn

        Private columnTsukibetsuGraphColorZenzenki As DataColumn

        Private columnTsukibetsuGraphPatternToki As DataColumn

        Private columnTsukibetsuGraphPatternZenki As DataColumn

        Private columnTsukibetsuGraphPatternZenzenki As DataColumn

        Private columnTsukibetsuKeishikiKbn As DataColumn

        Private columnTsukibetsuShukeiKbn As DataColumn

        Private columnTsukibetsuTanniKbn As DataColumn

        Private columnTsukibetsuKessanShiwakeKbn As DataColumn

        Private columnTsukibetsuUriagedakaOutputKbn As DataColumn

        Private columnTsukibetsuUriageGenkaOutputKbn As DataColumn

        Private columnTsukibetsuUriageRiekiOutputKbn As DataColumn

        Private columnTsukibetsuHankanhiOutputKbn As DataColumn

        Private columnTsukibetsuEigyoRiekiOutputKbn As DataColumn

        Private columnTsukibetsuKeieiRiekiOutputKbn As DataColumn

        Private columnTsukibetsuShiiredakaOutputKbn As DataColumn

        Private columnTsukibetsuSeizoGenkaOutputKbn As DataColumn

        Private columnTsukibetsuJinkenhiOutputKbn As DataColumn

        Private columnTsukibetsuSettaiKosaihiOutputKbn As DataColumn

        Private columnKbGokiGraphOutputKbn As DataColumn

        Private columnGokiZenkiOutput As DataColumn

        Private columnGokiBarGraphColorJunUriagedaka As DataColumn

        Private columnGokiBarGraphColorUriageGenka As DataColumn

        Private columnGokiBarGraphColorUriageRieki As DataColumn

        Private columnGokiBarGraphColorHankanhi As DataColumn

        Private columnGokiBarGraphColorEigyoRieki As DataColumn

        Private columnGokiBarGraphPatternJunUriagedaka As DataColumn

        Private columnGokiBarGraphPatternUriageGenka As DataColumn

        Private columnGokiBarGraphPatternUriageRieki As DataColumn

        Private columnGokiBarGraphPatternHankanhi As DataColumn

        Private columnGokiBarGraphPatternEigyoRieki As DataColumn

        Private columnGokiLineGraphColorUriageRieki As DataColumn

        Private columnGokiLineGraphColorEigyoRieki As DataColumn

        Private columnGokiLineGraphColorKeieiRieki As DataColumn

        Private columnGokiLineGraphPatternUriageRieki As DataColumn

        Private columnGokiLineGraphPatternEigyoRieki As DataColumn

        Private columnGokiLineGraphPatternKeieiRieki As DataColumn

        Private columnGokiTanniKbn As DataColumn

        Private columnGokiKessanShiwakeKbn As DataColumn

        Private columnNikiHikakuTaishakuKessanShiwakeKbn As DataColumn

        Private columnNikiHikakuTaishakuTanniKbn As DataColumn

        Private columnNikiHikakuTaishakuZenkiOutput As DataColumn

        Private columnNikiHikakuSonnekiKessanShiwakeKbn As DataColumn

        Private columnNikiHikakuSonnekiTanniKbn As DataColumn

        Private columnNikiHikakuSonnekiZenkiOutput As DataColumn

        Private columnNikiHikakuSonnekiSeizoGenkaKoseihiBunbo As DataColumn

        Private columnDaichoTorihikiNashiProjectOutputKbn As DataColumn

        Private columnDaichoDenpyoNumberOutputKbn As DataColumn

        Private columnDaichoKamokuCodeOutputKbn As DataColumn

        Private columnDaichoShohizeiInfoOutputKbn As DataColumn

        Private columnDaichoKazeiKbnOutputKbn As DataColumn

        Private columnDaichoKazeiKbnRyakuShikiOutputKbn As DataColumn

        Private columnDaichoJimushoNameOutputKbn As DataColumn

        Private columnBumonNikiHikakuSonnekiZenkiOutput As DataColumn

        Private columnBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo As DataColumn

        Private columnBumonSankiHikakuSonnekiZenkiOutput As DataColumn

        Private columnBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo As DataColumn

        Private columnMotoKingakuFontSizeKbn As DataColumn

        Private columnFurikaeKingakuFontSizeKbn As DataColumn

        Private columnHikakuKessanKoseihiKbn As DataColumn

        Private columnHikakuKessanSeizoGenkaKoseihiBunbo As DataColumn

        Private columnRowVersion As DataColumn

        Private columnLastUpdateUserID As DataColumn

        Private columnLastUpdateTime As DataColumn

        Private columnNikkiZeigakuGedanOutputKbn As DataColumn

        Private columnMotoZeigakuGedanOutputKbn As DataColumn

        Private columnCheckListZeigakuGedanOutputKbn As DataColumn

        Private columnHozonchoZeigakuGedanOutputKbn As DataColumn

        Private columnShKamokuUchiwakeZeigakuGedanOutputKbn As DataColumn

        Private columnFurikaeZeigakuGedanOutputKbn As DataColumn

        Private columnShohizeiErrZeigakuGedanOutputKbn As DataColumn

        Private columnShiwakeErrZeigakuGedanOutputKbn As DataColumn

        Private columnShiwakeJiShoZeigakuGedanOutputKbn As DataColumn

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_ZaiOutputStyle"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Sub New(ByVal info As SerializationInfo,
                ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NikkiChangePageMonthlyKbnColumn() As DataColumn
            Get
                Return Me.columnNikkiChangePageMonthlyKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NikkiDenpyoNumberKbnColumn() As DataColumn
            Get
                Return Me.columnNikkiDenpyoNumberKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NikkiKamokuCodeKbnColumn() As DataColumn
            Get
                Return Me.columnNikkiKamokuCodeKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NikkiHojoCodeKbnColumn() As DataColumn
            Get
                Return Me.columnNikkiHojoCodeKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NikkiKazeiKbnOutputKbnColumn() As DataColumn
            Get
                Return Me.columnNikkiKazeiKbnOutputKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property NikkiKazeiKbnFukazeiOutputKbnColumn() As DataColumn
            Get
                Return Me.columnNikkiKazeiKbnFukazeiOutputKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoPaperKbnColumn() As DataColumn
            Get
                Return Me.columnMotoPaperKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoRuikeiKbnColumn() As DataColumn
            Get
                Return Me.columnMotoRuikeiKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoFukugoKanjoKbnColumn() As DataColumn
            Get
                Return Me.columnMotoFukugoKanjoKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoFurikaeMeisaiKbnColumn() As DataColumn
            Get
                Return Me.columnMotoFurikaeMeisaiKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoTorihikiNashiKamokuKbnColumn() As DataColumn
            Get
                Return Me.columnMotoTorihikiNashiKamokuKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoTorihikiNashiHojoKbnColumn() As DataColumn
            Get
                Return Me.columnMotoTorihikiNashiHojoKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoChangePageMonthlyKbnColumn() As DataColumn
            Get
                Return Me.columnMotoChangePageMonthlyKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoPageRenbanKbnColumn() As DataColumn
            Get
                Return Me.columnMotoPageRenbanKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoDenpyoNumberKbnColumn() As DataColumn
            Get
                Return Me.columnMotoDenpyoNumberKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoKamokuCodeKbnColumn() As DataColumn
            Get
                Return Me.columnMotoKamokuCodeKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoBumonCodeKbnColumn() As DataColumn
            Get
                Return Me.columnMotoBumonCodeKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoKamokuIndexKbnColumn() As DataColumn
            Get
                Return Me.columnMotoKamokuIndexKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoAiteShokuchiKbnColumn() As DataColumn
            Get
                Return Me.columnMotoAiteShokuchiKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoAiteHojoNameKbnColumn() As DataColumn
            Get
                Return Me.columnMotoAiteHojoNameKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoShohizeiOutputKbnColumn() As DataColumn
            Get
                Return Me.columnMotoShohizeiOutputKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoKazeiKbnOutputKbnColumn() As DataColumn
            Get
                Return Me.columnMotoKazeiKbnOutputKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoKazeiKbnRyakuShikiOutputKbnColumn() As DataColumn
            Get
                Return Me.columnMotoKazeiKbnRyakuShikiOutputKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property MotoMiseiProjectMeisaiKbnColumn() As DataColumn
            Get
                Return Me.columnMotoMiseiProjectMeisaiKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ShisanhyoPaperKbnColumn() As DataColumn
            Get
                Return Me.columnShisanhyoPaperKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ShisanhyoZandakaNashiKamokuKbnColumn() As DataColumn
            Get
                Return Me.columnShisanhyoZandakaNashiKamokuKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ShisanhyoPrintYoyakuTaniKbnColumn() As DataColumn
            Get
                Return Me.columnShisanhyoPrintYoyakuTaniKbn
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property ShisanhyoPrintYoyakuKessanSiwakeKbnColumn() As DataColumn
            Get
                Return Me.columnShisanhyoPrintYoyakuKessanSiwakeKbn
            End Get
        End Property

    End Class

End Class
