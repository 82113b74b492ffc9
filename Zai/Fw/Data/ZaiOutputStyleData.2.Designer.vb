Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiOutputStyleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiOutputStyleRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal NikkiChangePageMonthlyKbn As Boolean,  _
                    ByVal NikkiDenpyoNumberKbn As Boolean,  _
                    ByVal NikkiKamokuCodeKbn As Boolean,  _
                    ByVal NikkiHojoCodeKbn As Boolean,  _
                    ByVal NikkiKazeiKbnOutputKbn As String,  _
                    ByVal NikkiKazeiKbnFukazeiOutputKbn As Boolean,  _
                    ByVal MotoPaperKbn As String,  _
                    ByVal MotoRuikeiKbn As Boolean,  _
                    ByVal MotoFukugoKanjoKbn As Boolean,  _
                    ByVal MotoFurikaeMeisaiKbn As Boolean,  _
                    ByVal MotoTorihikiNashiKamokuKbn As Boolean,  _
                    ByVal MotoTorihikiNashiHojoKbn As Boolean,  _
                    ByVal MotoChangePageMonthlyKbn As Boolean,  _
                    ByVal MotoPageRenbanKbn As String,  _
                    ByVal MotoDenpyoNumberKbn As Boolean,  _
                    ByVal MotoKamokuCodeKbn As Boolean,  _
                    ByVal MotoBumonCodeKbn As Boolean,  _
                    ByVal MotoKamokuIndexKbn As Boolean,  _
                    ByVal MotoAiteShokuchiKbn As String,  _
                    ByVal MotoAiteHojoNameKbn As Boolean,  _
                    ByVal MotoShohizeiOutputKbn As Boolean,  _
                    ByVal MotoKazeiKbnOutputKbn As String,  _
                    ByVal MotoKazeiKbnRyakuShikiOutputKbn As String,  _
                    ByVal MotoMiseiProjectMeisaiKbn As Boolean,  _
                    ByVal ShisanhyoPaperKbn As String,  _
                    ByVal ShisanhyoZandakaNashiKamokuKbn As Boolean,  _
                    ByVal ShisanhyoPrintYoyakuTaniKbn As String,  _
                    ByVal ShisanhyoPrintYoyakuKessanSiwakeKbn As String,  _
                    ByVal ShisanhyoGensonSonshituKbn As Boolean,  _
                    ByVal ShisanhyoSonekiKariKashiKbn As String,  _
                    ByVal ShisanhyoHojoMeisaiKbn As Boolean,  _
                    ByVal ShisanhyoZandakaNashiHojoKbn As Boolean,  _
                    ByVal ShisanhyoRedKouseihiKbn As Boolean,  _
                    ByVal ShisanhyoFukugokanjoKbn As Boolean,  _
                    ByVal ShisanhyoGyokanKbn As String,  _
                    ByVal FusenCheckKbn As Boolean,  _
                    ByVal ColorKbn As String,  _
                    ByVal KomonsakiNumberOutputKbn As Boolean,  _
                    ByVal JimushoNameOutputKbn As Boolean,  _
                    ByVal KamokuCodeOutputKbn As Boolean,  _
                    ByVal KoseihiOutputKbn As Boolean,  _
                    ByVal ShisanhyoUchiwakeOutputBashoKbn As String,  _
                    ByVal FurikaeKomonNameKbn As Boolean,  _
                    ByVal FurikaeDenBngKbn As Boolean,  _
                    ByVal FurikaeKamokuCodeKbn As Boolean,  _
                    ByVal FurikaeBumonCodeKbn As Boolean,  _
                    ByVal FurikaeKazeiKbn As Boolean,  _
                    ByVal FurikaeOutputKbn As String,  _
                    ByVal FurikaeFukugokanjoKbn As Boolean,  _
                    ByVal FurikaeZeikomiDenKbn As Boolean,  _
                    ByVal ShosaiSeizogenkaHyodai As String,  _
                    ByVal ShosaiFugoKbn As String,  _
                    ByVal NikiHikakuShisanhyoZandakaNashiKamokuKbn As Boolean,  _
                    ByVal NikiHikakuShisanhyoGensonSonshitsuKbn As String,  _
                    ByVal NikiHikakuShisanhyoSonnekiKariKashiKbn As String,  _
                    ByVal NikiHikakuShisanhyoFukugokanjoKbn As Boolean,  _
                    ByVal NikiHikakuShisanhyoHojoMeisaiKbn As Boolean,  _
                    ByVal NikiHikakuShisanhyoZandakaNashiHojoKbn As Boolean,  _
                    ByVal NikiHikakuShisanhyoKomonsakiNumberOutputKbn As Boolean,  _
                    ByVal NikiHikakuShisanhyoJimushoNameOutputKbn As Boolean,  _
                    ByVal ShKeisanUchiHojoMeisaiOutputKbn As String,  _
                    ByVal ShKeisanUchiZeigaiPLKamokuOutputKbn As Boolean,  _
                    ByVal ShKeisanUchiAmikakeOutputKbn As Boolean,  _
                    ByVal ShKamokuShukeiHojoMeisaiOutputKbn As String,  _
                    ByVal KessanYoshiShuruiKbn As String,  _
                    ByVal KessanGenkinYokinKbn As String,  _
                    ByVal KessanKashidaoreHikiatekinKbn As String,  _
                    ByVal KessanKoteiShisanKamokuKbn As String,  _
                    ByVal KessanGensonSonshitsuRuikeigakuKbn As Boolean,  _
                    ByVal KessanKaikeiJimushoHyoshiNameKbn As Boolean,  _
                    ByVal KessanHyoshiHyodaiPosKbn As String,  _
                    ByVal KessanshoHyoshiDesignKbn As String,  _
                    ByVal KessanOutPutTypeKbn As String,  _
                    ByVal KessanChukiBesshiKbn As Boolean,  _
                    ByVal KessanKomonsakiNameKbn As Boolean,  _
                    ByVal KessanJigyoNendoKbn As Boolean,  _
                    ByVal KessanKaikeiJimushoNameKbn As Boolean,  _
                    ByVal KessanChukiNumberKbn As Boolean,  _
                    ByVal HikakuKessanYoshiShuruiKbn As String,  _
                    ByVal HikakuKessanTaishoNendo As String,  _
                    ByVal KbHyoshiOutputKbn As Boolean,  _
                    ByVal KbHyoshiName As String,  _
                    ByVal KbHyoshiIchiranOutput As Boolean,  _
                    ByVal KbEigyoShirabeOutputKbn As Boolean,  _
                    ByVal KbEigyoShirabeKessanShiwakeKbn As Boolean,  _
                    ByVal KbKeieiShirabeOutputKbn As Boolean,  _
                    ByVal KbKeieiShirabeRiekiMokuhyoOutput As Boolean,  _
                    ByVal KbKeieiShirabeKessanShiwakeKbn As Boolean,  _
                    ByVal KbShikinguri1OutputKbn As Boolean,  _
                    ByVal KbShikinguri1KessanShiwakeKbn As Boolean,  _
                    ByVal KbShikinguri2OutputKbn As Boolean,  _
                    ByVal KbShikinguri2KessanShiwakeKbn As Boolean,  _
                    ByVal KbRengetsuGenkaiOutputKbn As Boolean,  _
                    ByVal KbRengetsuGenkaiHasseiKbn As String,  _
                    ByVal KbRengetsuGenkaiKessanShiwakeKbn As Boolean,  _
                    ByVal Kb5kiGenkaiOutputKbn As Boolean,  _
                    ByVal Kb5kiGenkaiZennnenOutput As String,  _
                    ByVal Kb5kiGenkaiHasseiKbn As String,  _
                    ByVal Kb5kiGenkaiKessanShiwakeKbn As Boolean,  _
                    ByVal KbYoyaku5kiOutputKbn As Boolean,  _
                    ByVal KbYoyaku5kiZennnenOutput As String,  _
                    ByVal KbYoyaku5kiSuseiKijunNen As String,  _
                    ByVal KbYoyaku5kiKessanShiwakeKbn As Boolean,  _
                    ByVal KbRengetsuSonnekiOutputKbn As Boolean,  _
                    ByVal KbRengetsuSonnekiEigyoOutput As Boolean,  _
                    ByVal KbRengetsuSonnekiSeizoOutput As Boolean,  _
                    ByVal KbRengetsuSonnekiKingakuShurui As String,  _
                    ByVal KbRengetsuSonnekiKessanShiwakeKbn As Boolean,  _
                    ByVal RengetsuBSPrintYoyakuKessanShiwakeKbn As Boolean,  _
                    ByVal RengetsuBSPrintYoyakuTanniKbn As String,  _
                    ByVal RengetsuPLPrintYoyakuKessanShiwakeKbn As String,  _
                    ByVal RengetsuPLPrintYoyakuTanniKbn As String,  _
                    ByVal RengetsuPLSeizoGenkaKoseihiBunbo As String,  _
                    ByVal RengetsuPLKessanKingakuOutput As String,  _
                    ByVal YosanKanriHyoPaperKbn As String,  _
                    ByVal YosanKanriHyoSonnekiOutput As Boolean,  _
                    ByVal YosanKanriHyoSeizoOutput As Boolean,  _
                    ByVal YosanKanriHyoKessanShiwakeKbn As Boolean,  _
                    ByVal YosanKanriHyoTanniKbn As String,  _
                    ByVal GokiBSZennnenOutput As String,  _
                    ByVal GokiBSSuseiKijunNen As String,  _
                    ByVal GokiBSKessanShiwakeKbn As Boolean,  _
                    ByVal GokiBSTanniKbn As String,  _
                    ByVal GokiPLZennnenOutput As String,  _
                    ByVal GokiPLSuseiKijunNen As String,  _
                    ByVal GokiPLKessanShiwakeKbn As Boolean,  _
                    ByVal GokiPLTanniKbn As String,  _
                    ByVal SankiPLZennnenOutput As String,  _
                    ByVal SankiPLHasseiKbn As String,  _
                    ByVal SankiPLSeizoGenkaKoseihiBunbo As String,  _
                    ByVal SankiPLKessanShiwakeKbn As Boolean,  _
                    ByVal SankiPLTanniKbn As String,  _
                    ByVal KeieiShindanDaiBunnruiName As String,  _
                    ByVal KeieiShindanShoBunnruiName As String,  _
                    ByVal KeieiShindanKessanShiwakeKbn As Boolean,  _
                    ByVal KeieiShindanTanniKbn As String,  _
                    ByVal KbBunkiGraphOutputKbn As Boolean,  _
                    ByVal BunkiZenkiOutput As String,  _
                    ByVal BunkiTanniKbn As String,  _
                    ByVal BunkiKessanShiwakeKbn As Boolean,  _
                    ByVal KbGyosekiGraphOutputKbn As Boolean,  _
                    ByVal GyosekiYosokuchiKbn As String,  _
                    ByVal GyosekiTanniKbn As String,  _
                    ByVal GyosekiKessanShiwakeKbn As Boolean,  _
                    ByVal KbBSPLKoseiGraphOutputKbn As Boolean,  _
                    ByVal BSPLKoseiTanniKbn As String,  _
                    ByVal BSPLKoseiKessanShiwakeKbn As Boolean,  _
                    ByVal KbSankiBSGraphOutputKbn As Boolean,  _
                    ByVal SankiBSKoseizuZenkiOutput As String,  _
                    ByVal SankiBSKoseizuTanniKbn As String,  _
                    ByVal SankiBSKoseizuKessanShiwakeKbn As Boolean,  _
                    ByVal KbSankiPLGraphOutputKbn As Boolean,  _
                    ByVal SankiPLKoseizuZenkiOutput As String,  _
                    ByVal SankiPLKoseizuTanniKbn As String,  _
                    ByVal SankiPLKoseizuKessanShiwakeKbn As Boolean,  _
                    ByVal KbZchartGraphOutputKbn As Boolean,  _
                    ByVal ZchartYosokuchiKbn As String,  _
                    ByVal ZchartTanniKbn As String,  _
                    ByVal ZchartKessanShiwakeKbn As Boolean,  _
                    ByVal KbTsukibetsuGraphOutputKbn As Boolean,  _
                    ByVal TsukibetsuGraphColorToki As String,  _
                    ByVal TsukibetsuGraphColorZenki As String,  _
                    ByVal TsukibetsuGraphColorZenzenki As String,  _
                    ByVal TsukibetsuGraphPatternToki As String,  _
                    ByVal TsukibetsuGraphPatternZenki As String,  _
                    ByVal TsukibetsuGraphPatternZenzenki As String,  _
                    ByVal TsukibetsuKeishikiKbn As String,  _
                    ByVal TsukibetsuShukeiKbn As String,  _
                    ByVal TsukibetsuTanniKbn As String,  _
                    ByVal TsukibetsuKessanShiwakeKbn As Boolean,  _
                    ByVal TsukibetsuUriagedakaOutputKbn As Boolean,  _
                    ByVal TsukibetsuUriageGenkaOutputKbn As Boolean,  _
                    ByVal TsukibetsuUriageRiekiOutputKbn As Boolean,  _
                    ByVal TsukibetsuHankanhiOutputKbn As Boolean,  _
                    ByVal TsukibetsuEigyoRiekiOutputKbn As Boolean,  _
                    ByVal TsukibetsuKeieiRiekiOutputKbn As Boolean,  _
                    ByVal TsukibetsuShiiredakaOutputKbn As Boolean,  _
                    ByVal TsukibetsuSeizoGenkaOutputKbn As Boolean,  _
                    ByVal TsukibetsuJinkenhiOutputKbn As Boolean,  _
                    ByVal TsukibetsuSettaiKosaihiOutputKbn As Boolean,  _
                    ByVal KbGokiGraphOutputKbn As Boolean,  _
                    ByVal GokiZenkiOutput As String,  _
                    ByVal GokiBarGraphColorJunUriagedaka As String,  _
                    ByVal GokiBarGraphColorUriageGenka As String,  _
                    ByVal GokiBarGraphColorUriageRieki As String,  _
                    ByVal GokiBarGraphColorHankanhi As String,  _
                    ByVal GokiBarGraphColorEigyoRieki As String,  _
                    ByVal GokiBarGraphPatternJunUriagedaka As String,  _
                    ByVal GokiBarGraphPatternUriageGenka As String,  _
                    ByVal GokiBarGraphPatternUriageRieki As String,  _
                    ByVal GokiBarGraphPatternHankanhi As String,  _
                    ByVal GokiBarGraphPatternEigyoRieki As String,  _
                    ByVal GokiLineGraphColorUriageRieki As String,  _
                    ByVal GokiLineGraphColorEigyoRieki As String,  _
                    ByVal GokiLineGraphColorKeieiRieki As String,  _
                    ByVal GokiLineGraphPatternUriageRieki As String,  _
                    ByVal GokiLineGraphPatternEigyoRieki As String,  _
                    ByVal GokiLineGraphPatternKeieiRieki As String,  _
                    ByVal GokiTanniKbn As String,  _
                    ByVal GokiKessanShiwakeKbn As Boolean,  _
                    ByVal NikiHikakuTaishakuKessanShiwakeKbn As Boolean,  _
                    ByVal NikiHikakuTaishakuTanniKbn As String,  _
                    ByVal NikiHikakuTaishakuZenkiOutput As String,  _
                    ByVal NikiHikakuSonnekiKessanShiwakeKbn As Boolean,  _
                    ByVal NikiHikakuSonnekiTanniKbn As String,  _
                    ByVal NikiHikakuSonnekiZenkiOutput As String,  _
                    ByVal NikiHikakuSonnekiSeizoGenkaKoseihiBunbo As String,  _
                    ByVal DaichoTorihikiNashiProjectOutputKbn As Boolean,  _
                    ByVal DaichoDenpyoNumberOutputKbn As Boolean,  _
                    ByVal DaichoKamokuCodeOutputKbn As Boolean,  _
                    ByVal DaichoShohizeiInfoOutputKbn As Boolean,  _
                    ByVal DaichoKazeiKbnOutputKbn As String,  _
                    ByVal DaichoKazeiKbnRyakuShikiOutputKbn As String,  _
                    ByVal DaichoJimushoNameOutputKbn As Boolean,  _
                    ByVal BumonNikiHikakuSonnekiZenkiOutput As String,  _
                    ByVal BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo As String,  _
                    ByVal BumonSankiHikakuSonnekiZenkiOutput As String,  _
                    ByVal BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo As String,  _
                    ByVal MotoKingakuFontSizeKbn As String,  _
                    ByVal FurikaeKingakuFontSizeKbn As String,  _
                    ByVal HikakuKessanKoseihiKbn As Boolean,  _
                    ByVal HikakuKessanSeizoGenkaKoseihiBunbo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal NikkiZeigakuGedanOutputKbn As String,  _
                    ByVal MotoZeigakuGedanOutputKbn As String,  _
                    ByVal CheckListZeigakuGedanOutputKbn As String,  _
                    ByVal HozonchoZeigakuGedanOutputKbn As String,  _
                    ByVal ShKamokuUchiwakeZeigakuGedanOutputKbn As String,  _
                    ByVal FurikaeZeigakuGedanOutputKbn As String,  _
                    ByVal ShohizeiErrZeigakuGedanOutputKbn As String,  _
                    ByVal ShiwakeErrZeigakuGedanOutputKbn As String,  _
                    ByVal ShiwakeJiShoZeigakuGedanOutputKbn As String) As M_ZaiOutputStyleRow
            Dim rowM_ZaiOutputStyleRow As M_ZaiOutputStyleRow = CType(Me.NewRow,M_ZaiOutputStyleRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, NikkiChangePageMonthlyKbn, NikkiDenpyoNumberKbn, NikkiKamokuCodeKbn, NikkiHojoCodeKbn, NikkiKazeiKbnOutputKbn, NikkiKazeiKbnFukazeiOutputKbn, MotoPaperKbn, MotoRuikeiKbn, MotoFukugoKanjoKbn, MotoFurikaeMeisaiKbn, MotoTorihikiNashiKamokuKbn, MotoTorihikiNashiHojoKbn, MotoChangePageMonthlyKbn, MotoPageRenbanKbn, MotoDenpyoNumberKbn, MotoKamokuCodeKbn, MotoBumonCodeKbn, MotoKamokuIndexKbn, MotoAiteShokuchiKbn, MotoAiteHojoNameKbn, MotoShohizeiOutputKbn, MotoKazeiKbnOutputKbn, MotoKazeiKbnRyakuShikiOutputKbn, MotoMiseiProjectMeisaiKbn, ShisanhyoPaperKbn, ShisanhyoZandakaNashiKamokuKbn, ShisanhyoPrintYoyakuTaniKbn, ShisanhyoPrintYoyakuKessanSiwakeKbn, ShisanhyoGensonSonshituKbn, ShisanhyoSonekiKariKashiKbn, ShisanhyoHojoMeisaiKbn, ShisanhyoZandakaNashiHojoKbn, ShisanhyoRedKouseihiKbn, ShisanhyoFukugokanjoKbn, ShisanhyoGyokanKbn, FusenCheckKbn, ColorKbn, KomonsakiNumberOutputKbn, JimushoNameOutputKbn, KamokuCodeOutputKbn, KoseihiOutputKbn, ShisanhyoUchiwakeOutputBashoKbn, FurikaeKomonNameKbn, FurikaeDenBngKbn, FurikaeKamokuCodeKbn, FurikaeBumonCodeKbn, FurikaeKazeiKbn, FurikaeOutputKbn, FurikaeFukugokanjoKbn, FurikaeZeikomiDenKbn, ShosaiSeizogenkaHyodai, ShosaiFugoKbn, NikiHikakuShisanhyoZandakaNashiKamokuKbn, NikiHikakuShisanhyoGensonSonshitsuKbn, NikiHikakuShisanhyoSonnekiKariKashiKbn, NikiHikakuShisanhyoFukugokanjoKbn, NikiHikakuShisanhyoHojoMeisaiKbn, NikiHikakuShisanhyoZandakaNashiHojoKbn, NikiHikakuShisanhyoKomonsakiNumberOutputKbn, NikiHikakuShisanhyoJimushoNameOutputKbn, ShKeisanUchiHojoMeisaiOutputKbn, ShKeisanUchiZeigaiPLKamokuOutputKbn, ShKeisanUchiAmikakeOutputKbn, ShKamokuShukeiHojoMeisaiOutputKbn, KessanYoshiShuruiKbn, KessanGenkinYokinKbn, KessanKashidaoreHikiatekinKbn, KessanKoteiShisanKamokuKbn, KessanGensonSonshitsuRuikeigakuKbn, KessanKaikeiJimushoHyoshiNameKbn, KessanHyoshiHyodaiPosKbn, KessanshoHyoshiDesignKbn, KessanOutPutTypeKbn, KessanChukiBesshiKbn, KessanKomonsakiNameKbn, KessanJigyoNendoKbn, KessanKaikeiJimushoNameKbn, KessanChukiNumberKbn, HikakuKessanYoshiShuruiKbn, HikakuKessanTaishoNendo, KbHyoshiOutputKbn, KbHyoshiName, KbHyoshiIchiranOutput, KbEigyoShirabeOutputKbn, KbEigyoShirabeKessanShiwakeKbn, KbKeieiShirabeOutputKbn, KbKeieiShirabeRiekiMokuhyoOutput, KbKeieiShirabeKessanShiwakeKbn, KbShikinguri1OutputKbn, KbShikinguri1KessanShiwakeKbn, KbShikinguri2OutputKbn, KbShikinguri2KessanShiwakeKbn, KbRengetsuGenkaiOutputKbn, KbRengetsuGenkaiHasseiKbn, KbRengetsuGenkaiKessanShiwakeKbn, Kb5kiGenkaiOutputKbn, Kb5kiGenkaiZennnenOutput, Kb5kiGenkaiHasseiKbn, Kb5kiGenkaiKessanShiwakeKbn, KbYoyaku5kiOutputKbn, KbYoyaku5kiZennnenOutput, KbYoyaku5kiSuseiKijunNen, KbYoyaku5kiKessanShiwakeKbn, KbRengetsuSonnekiOutputKbn, KbRengetsuSonnekiEigyoOutput, KbRengetsuSonnekiSeizoOutput, KbRengetsuSonnekiKingakuShurui, KbRengetsuSonnekiKessanShiwakeKbn, RengetsuBSPrintYoyakuKessanShiwakeKbn, RengetsuBSPrintYoyakuTanniKbn, RengetsuPLPrintYoyakuKessanShiwakeKbn, RengetsuPLPrintYoyakuTanniKbn, RengetsuPLSeizoGenkaKoseihiBunbo, RengetsuPLKessanKingakuOutput, YosanKanriHyoPaperKbn, YosanKanriHyoSonnekiOutput, YosanKanriHyoSeizoOutput, YosanKanriHyoKessanShiwakeKbn, YosanKanriHyoTanniKbn, GokiBSZennnenOutput, GokiBSSuseiKijunNen, GokiBSKessanShiwakeKbn, GokiBSTanniKbn, GokiPLZennnenOutput, GokiPLSuseiKijunNen, GokiPLKessanShiwakeKbn, GokiPLTanniKbn, SankiPLZennnenOutput, SankiPLHasseiKbn, SankiPLSeizoGenkaKoseihiBunbo, SankiPLKessanShiwakeKbn, SankiPLTanniKbn, KeieiShindanDaiBunnruiName, KeieiShindanShoBunnruiName, KeieiShindanKessanShiwakeKbn, KeieiShindanTanniKbn, KbBunkiGraphOutputKbn, BunkiZenkiOutput, BunkiTanniKbn, BunkiKessanShiwakeKbn, KbGyosekiGraphOutputKbn, GyosekiYosokuchiKbn, GyosekiTanniKbn, GyosekiKessanShiwakeKbn, KbBSPLKoseiGraphOutputKbn, BSPLKoseiTanniKbn, BSPLKoseiKessanShiwakeKbn, KbSankiBSGraphOutputKbn, SankiBSKoseizuZenkiOutput, SankiBSKoseizuTanniKbn, SankiBSKoseizuKessanShiwakeKbn, KbSankiPLGraphOutputKbn, SankiPLKoseizuZenkiOutput, SankiPLKoseizuTanniKbn, SankiPLKoseizuKessanShiwakeKbn, KbZchartGraphOutputKbn, ZchartYosokuchiKbn, ZchartTanniKbn, ZchartKessanShiwakeKbn, KbTsukibetsuGraphOutputKbn, TsukibetsuGraphColorToki, TsukibetsuGraphColorZenki, TsukibetsuGraphColorZenzenki, TsukibetsuGraphPatternToki, TsukibetsuGraphPatternZenki, TsukibetsuGraphPatternZenzenki, TsukibetsuKeishikiKbn, TsukibetsuShukeiKbn, TsukibetsuTanniKbn, TsukibetsuKessanShiwakeKbn, TsukibetsuUriagedakaOutputKbn, TsukibetsuUriageGenkaOutputKbn, TsukibetsuUriageRiekiOutputKbn, TsukibetsuHankanhiOutputKbn, TsukibetsuEigyoRiekiOutputKbn, TsukibetsuKeieiRiekiOutputKbn, TsukibetsuShiiredakaOutputKbn, TsukibetsuSeizoGenkaOutputKbn, TsukibetsuJinkenhiOutputKbn, TsukibetsuSettaiKosaihiOutputKbn, KbGokiGraphOutputKbn, GokiZenkiOutput, GokiBarGraphColorJunUriagedaka, GokiBarGraphColorUriageGenka, GokiBarGraphColorUriageRieki, GokiBarGraphColorHankanhi, GokiBarGraphColorEigyoRieki, GokiBarGraphPatternJunUriagedaka, GokiBarGraphPatternUriageGenka, GokiBarGraphPatternUriageRieki, GokiBarGraphPatternHankanhi, GokiBarGraphPatternEigyoRieki, GokiLineGraphColorUriageRieki, GokiLineGraphColorEigyoRieki, GokiLineGraphColorKeieiRieki, GokiLineGraphPatternUriageRieki, GokiLineGraphPatternEigyoRieki, GokiLineGraphPatternKeieiRieki, GokiTanniKbn, GokiKessanShiwakeKbn, NikiHikakuTaishakuKessanShiwakeKbn, NikiHikakuTaishakuTanniKbn, NikiHikakuTaishakuZenkiOutput, NikiHikakuSonnekiKessanShiwakeKbn, NikiHikakuSonnekiTanniKbn, NikiHikakuSonnekiZenkiOutput, NikiHikakuSonnekiSeizoGenkaKoseihiBunbo, DaichoTorihikiNashiProjectOutputKbn, DaichoDenpyoNumberOutputKbn, DaichoKamokuCodeOutputKbn, DaichoShohizeiInfoOutputKbn, DaichoKazeiKbnOutputKbn, DaichoKazeiKbnRyakuShikiOutputKbn, DaichoJimushoNameOutputKbn, BumonNikiHikakuSonnekiZenkiOutput, BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, BumonSankiHikakuSonnekiZenkiOutput, BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo, MotoKingakuFontSizeKbn, FurikaeKingakuFontSizeKbn, HikakuKessanKoseihiKbn, HikakuKessanSeizoGenkaKoseihiBunbo, RowVersion, LastUpdateUserID, LastUpdateTime, NikkiZeigakuGedanOutputKbn, MotoZeigakuGedanOutputKbn, CheckListZeigakuGedanOutputKbn, HozonchoZeigakuGedanOutputKbn, ShKamokuUchiwakeZeigakuGedanOutputKbn, FurikaeZeigakuGedanOutputKbn, ShohizeiErrZeigakuGedanOutputKbn, ShiwakeErrZeigakuGedanOutputKbn, ShiwakeJiShoZeigakuGedanOutputKbn}
            rowM_ZaiOutputStyleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiOutputStyleRow)
            Return rowM_ZaiOutputStyleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiOutputStyleRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiOutputStyleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiOutputStyleDataTable = CType(MyBase.Clone,M_ZaiOutputStyleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiOutputStyleDataTable()
        End Function
        
    End Class
    
End Class
