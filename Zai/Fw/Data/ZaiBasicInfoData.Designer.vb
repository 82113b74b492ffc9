Option Strict Off
Option Explicit On

Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiBasicInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Filler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiller15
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiBasicInfoRow
            Get
                Return CType(Me.Rows(index),M_ZaiBasicInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBasicInfoRowChanging As M_ZaiBasicInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBasicInfoRowChanged As M_ZaiBasicInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBasicInfoRowDeleting As M_ZaiBasicInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBasicInfoRowDeleted As M_ZaiBasicInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiBasicInfoRow(ByVal row As M_ZaiBasicInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiBasicInfoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShiwakeInputKaishiTsuki As Integer,  _
                    ByVal SaishuShoriTsukiToki As Integer,  _
                    ByVal SaishuShoriTsukiYokuki As Integer,  _
                    ByVal MenzeiShohizeiCalcKbn As Boolean,  _
                    ByVal JigyobunruiHohoKbn As String,  _
                    ByVal ShiwakeKazeiCheckLevelKbn As String,  _
                    ByVal DirectDebitKbn As String,  _
                    ByVal ShohizeiCalcMethodKbn As String,  _
                    ByVal KazeiUriageRitsu As Decimal,  _
                    ByVal BumonKanriShiyoKbn As Boolean,  _
                    ByVal CFShiyoKbn As Boolean,  _
                    ByVal ProjectKanriShiyoKbn As Boolean,  _
                    ByVal NendoUpdateDeleteShiwakeClearKbn As Boolean,  _
                    ByVal NendoUpdateShiwakeKakuteiKbn As Boolean,  _
                    ByVal KabunushiShihontoKeisanshoMakeKbn As String,  _
                    ByVal RiekikinKabunushiShihonOutputKbn As Boolean,  _
                    ByVal RiekikinUchiTokiJunriekiOutputKbn As Boolean,  _
                    ByVal TokiUriageMokuhyoGaku As Decimal,  _
                    ByVal KiboKeijoRiekiGaku As Decimal,  _
                    ByVal NenkanYosoKoteihiGaku As Decimal,  _
                    ByVal YosoLimitRiekiRitsu As Decimal,  _
                    ByVal JiyuShinryoChoseiRitsu As Decimal,  _
                    ByVal SeizogenkaShiyoKbn As Boolean,  _
                    ByVal KamokuTaikeiNaibuID As Integer,  _
                    ByVal KamokuTaikeiID As Integer,  _
                    ByVal KamokuTaikeiSubID As Integer,  _
                    ByVal GyoshuKbn As String,  _
                    ByVal KamokuTaikeiName As String,  _
                    ByVal ShohizeiShiwakeSanshutsuKbn As Boolean,  _
                    ByVal ShohizeishinnkokushoKbn As String,  _
                    ByVal GenkaHiritsu As Decimal,  _
                    ByVal ShiwakeRowKbn As String,  _
                    ByVal DenpyoNumberSaibanKbn As String,  _
                    ByVal ShiwakeSortNumber As String,  _
                    ByVal SuitouchoIchiranDispKbn As String,  _
                    ByVal DelDenpyoDispKbn As Boolean,  _
                    ByVal KakuchoTekiyoInputKbn As Boolean,  _
                    ByVal TekiyoFuriganaSearchKbn As Boolean,  _
                    ByVal ShiwakeJishoKbn As Boolean,  _
                    ByVal KanjoGuideSortNumber As String,  _
                    ByVal TekiyoGuideSortNumber As String,  _
                    ByVal KanjoGuideDispKbn As Boolean,  _
                    ByVal HojoGuideDispKbn As Boolean,  _
                    ByVal BumonGuideDispKbn As Boolean,  _
                    ByVal TekiyoGuideDispKbn As Boolean,  _
                    ByVal ShohizeiGuideDispKbn As Boolean,  _
                    ByVal ZandakaDispKbn As Boolean,  _
                    ByVal ZandakaKamokuNaibuID1 As Integer,  _
                    ByVal ZandakaKamokuNaibuID2 As Integer,  _
                    ByVal ZandakaKamokuNaibuID3 As Integer,  _
                    ByVal ZandakaKamokuNaibuID4 As Integer,  _
                    ByVal ZandakaKamokuNaibuID5 As Integer,  _
                    ByVal ShiwakeInputStyleKbn As String,  _
                    ByVal ZeiGakuShiwakeAutoKbn As Boolean,  _
                    ByVal TsukijiKbn As String,  _
                    ByVal UchiwakeshoShiyoKbn As Boolean,  _
                    ByVal ShiharaiChoshoShiyoKbn As Boolean,  _
                    ByVal JikkouKbn As Integer,  _
                    ByVal KeisanKikankbn As String,  _
                    ByVal ShihankiKbn As String,  _
                    ByVal KeisanKikanFrom As Date,  _
                    ByVal KeisanKikanTo As Date,  _
                    ByVal KessanTsukiShiteiKbn As String,  _
                    ByVal FromCFJigyoNendo As Date,  _
                    ByVal ToCFJigyoNendo As Date,  _
                    ByVal ZenkiKeisanKikanFrom As Date,  _
                    ByVal ZenkiKeisanKikanTo As Date,  _
                    ByVal ZenzenkiKeisanKikanFrom As Date,  _
                    ByVal ZenzenkiKeisanKikanTo As Date,  _
                    ByVal CFKamokuTaikeiID As Integer,  _
                    ByVal CFKamokuTaikeiSubID As Integer,  _
                    ByVal UpdateVersion As String,  _
                    ByVal NenIkkatsuKeisanTime As Date,  _
                    ByVal NenIkkatsuKeisanHoho As Boolean,  _
                    ByVal ShikinGuriKeisanKbn As Boolean,  _
                    ByVal HaifuKeisanTokiKbn As Integer,  _
                    ByVal HaifuKeisanTokiKessanNashiKbn As Integer,  _
                    ByVal HaifuKeisanYokukiKbn As Integer,  _
                    ByVal HaifuKeisanYokukiKessanNashiKbn As Integer,  _
                    ByVal ProjectCalcKbn As Integer,  _
                    ByVal ProjectCalcHoho As Boolean,  _
                    ByVal MishiyoKamokuHyojiKbn As Boolean,  _
                    ByVal KazeiGyoshaCheckExecKbn As Boolean,  _
                    ByVal KamikiKazeiUriageShukeiKbn As Boolean,  _
                    ByVal KamikiKyuyoShiharaiGakuShukeiKbn As Boolean,  _
                    ByVal ChohyoFontBoldKbn As String,  _
                    ByVal ChohyoFontOriginalActionKbn As Boolean,  _
                    ByVal ChohyoFontOriginalKbn As String,  _
                    ByVal Dai4Shu5ShuMinashiShiireCheckExecKbn As Boolean,  _
                    ByVal Dai5Shu6ShuMinashiShiireCheckExecKbn As Boolean,  _
                    ByVal ZandakaDispPosition As String,  _
                    ByVal ZandakaDispEmbedPosition As String,  _
                    ByVal UseBeforeTermNewTax As Integer,  _
                    ByVal FintechShiyoKbn As Boolean,  _
                    ByVal ImageDispPotision As String,  _
                    ByVal DenshiChoboShiyoKbn As Boolean,  _
                    ByVal HistoryNonOutputPeriodKbn As String,  _
                    ByVal ShiwakeFirstInputKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal NenIkkatsuKeisanType As Boolean,  _
                    ByVal ZeinukiOmitZeiShiwakeKbn As Boolean,  _
                    ByVal UseKeikasochiOutSide As Boolean,  _
                    ByVal UseKeikasochiKimatsu As Boolean,  _
                    ByVal IsMenuZandakaReCalc As String,  _
                    ByVal IsImageDisplay As Boolean,  _
                    ByVal Filler1 As Boolean,  _
                    ByVal Filler2 As Boolean,  _
                    ByVal Filler3 As Boolean,  _
                    ByVal Filler4 As Boolean,  _
                    ByVal Filler5 As Boolean,  _
                    ByVal Filler6 As String,  _
                    ByVal Filler7 As String,  _
                    ByVal Filler8 As String,  _
                    ByVal Filler9 As String,  _
                    ByVal Filler10 As String,  _
                    ByVal Filler11 As Integer,  _
                    ByVal Filler12 As Integer,  _
                    ByVal Filler13 As Integer,  _
                    ByVal Filler14 As Integer,  _
                    ByVal Filler15 As Integer) As M_ZaiBasicInfoRow
            Dim rowM_ZaiBasicInfoRow As M_ZaiBasicInfoRow = CType(Me.NewRow,M_ZaiBasicInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShiwakeInputKaishiTsuki, SaishuShoriTsukiToki, SaishuShoriTsukiYokuki, MenzeiShohizeiCalcKbn, JigyobunruiHohoKbn, ShiwakeKazeiCheckLevelKbn, DirectDebitKbn, ShohizeiCalcMethodKbn, KazeiUriageRitsu, BumonKanriShiyoKbn, CFShiyoKbn, ProjectKanriShiyoKbn, NendoUpdateDeleteShiwakeClearKbn, NendoUpdateShiwakeKakuteiKbn, KabunushiShihontoKeisanshoMakeKbn, RiekikinKabunushiShihonOutputKbn, RiekikinUchiTokiJunriekiOutputKbn, TokiUriageMokuhyoGaku, KiboKeijoRiekiGaku, NenkanYosoKoteihiGaku, YosoLimitRiekiRitsu, JiyuShinryoChoseiRitsu, SeizogenkaShiyoKbn, KamokuTaikeiNaibuID, KamokuTaikeiID, KamokuTaikeiSubID, GyoshuKbn, KamokuTaikeiName, ShohizeiShiwakeSanshutsuKbn, ShohizeishinnkokushoKbn, GenkaHiritsu, ShiwakeRowKbn, DenpyoNumberSaibanKbn, ShiwakeSortNumber, SuitouchoIchiranDispKbn, DelDenpyoDispKbn, KakuchoTekiyoInputKbn, TekiyoFuriganaSearchKbn, ShiwakeJishoKbn, KanjoGuideSortNumber, TekiyoGuideSortNumber, KanjoGuideDispKbn, HojoGuideDispKbn, BumonGuideDispKbn, TekiyoGuideDispKbn, ShohizeiGuideDispKbn, ZandakaDispKbn, ZandakaKamokuNaibuID1, ZandakaKamokuNaibuID2, ZandakaKamokuNaibuID3, ZandakaKamokuNaibuID4, ZandakaKamokuNaibuID5, ShiwakeInputStyleKbn, ZeiGakuShiwakeAutoKbn, TsukijiKbn, UchiwakeshoShiyoKbn, ShiharaiChoshoShiyoKbn, JikkouKbn, KeisanKikankbn, ShihankiKbn, KeisanKikanFrom, KeisanKikanTo, KessanTsukiShiteiKbn, FromCFJigyoNendo, ToCFJigyoNendo, ZenkiKeisanKikanFrom, ZenkiKeisanKikanTo, ZenzenkiKeisanKikanFrom, ZenzenkiKeisanKikanTo, CFKamokuTaikeiID, CFKamokuTaikeiSubID, UpdateVersion, NenIkkatsuKeisanTime, NenIkkatsuKeisanHoho, ShikinGuriKeisanKbn, HaifuKeisanTokiKbn, HaifuKeisanTokiKessanNashiKbn, HaifuKeisanYokukiKbn, HaifuKeisanYokukiKessanNashiKbn, ProjectCalcKbn, ProjectCalcHoho, MishiyoKamokuHyojiKbn, KazeiGyoshaCheckExecKbn, KamikiKazeiUriageShukeiKbn, KamikiKyuyoShiharaiGakuShukeiKbn, ChohyoFontBoldKbn, ChohyoFontOriginalActionKbn, ChohyoFontOriginalKbn, Dai4Shu5ShuMinashiShiireCheckExecKbn, Dai5Shu6ShuMinashiShiireCheckExecKbn, ZandakaDispPosition, ZandakaDispEmbedPosition, UseBeforeTermNewTax, FintechShiyoKbn, ImageDispPotision, DenshiChoboShiyoKbn, HistoryNonOutputPeriodKbn, ShiwakeFirstInputKbn, RowVersion, LastUpdateUserID, LastUpdateTime, NenIkkatsuKeisanType, ZeinukiOmitZeiShiwakeKbn, UseKeikasochiOutSide, UseKeikasochiKimatsu, IsMenuZandakaReCalc, IsImageDisplay, Filler1, Filler2, Filler3, Filler4, Filler5, Filler6, Filler7, Filler8, Filler9, Filler10, Filler11, Filler12, Filler13, Filler14, Filler15}
            rowM_ZaiBasicInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiBasicInfoRow)
            Return rowM_ZaiBasicInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiBasicInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiBasicInfoDataTable = CType(MyBase.Clone,M_ZaiBasicInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiBasicInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShiwakeInputKaishiTsuki = MyBase.Columns("ShiwakeInputKaishiTsuki")
            Me.columnSaishuShoriTsukiToki = MyBase.Columns("SaishuShoriTsukiToki")
            Me.columnSaishuShoriTsukiYokuki = MyBase.Columns("SaishuShoriTsukiYokuki")
            Me.columnMenzeiShohizeiCalcKbn = MyBase.Columns("MenzeiShohizeiCalcKbn")
            Me.columnJigyobunruiHohoKbn = MyBase.Columns("JigyobunruiHohoKbn")
            Me.columnShiwakeKazeiCheckLevelKbn = MyBase.Columns("ShiwakeKazeiCheckLevelKbn")
            Me.columnDirectDebitKbn = MyBase.Columns("DirectDebitKbn")
            Me.columnShohizeiCalcMethodKbn = MyBase.Columns("ShohizeiCalcMethodKbn")
            Me.columnKazeiUriageRitsu = MyBase.Columns("KazeiUriageRitsu")
            Me.columnBumonKanriShiyoKbn = MyBase.Columns("BumonKanriShiyoKbn")
            Me.columnCFShiyoKbn = MyBase.Columns("CFShiyoKbn")
            Me.columnProjectKanriShiyoKbn = MyBase.Columns("ProjectKanriShiyoKbn")
            Me.columnNendoUpdateDeleteShiwakeClearKbn = MyBase.Columns("NendoUpdateDeleteShiwakeClearKbn")
            Me.columnNendoUpdateShiwakeKakuteiKbn = MyBase.Columns("NendoUpdateShiwakeKakuteiKbn")
            Me.columnKabunushiShihontoKeisanshoMakeKbn = MyBase.Columns("KabunushiShihontoKeisanshoMakeKbn")
            Me.columnRiekikinKabunushiShihonOutputKbn = MyBase.Columns("RiekikinKabunushiShihonOutputKbn")
            Me.columnRiekikinUchiTokiJunriekiOutputKbn = MyBase.Columns("RiekikinUchiTokiJunriekiOutputKbn")
            Me.columnTokiUriageMokuhyoGaku = MyBase.Columns("TokiUriageMokuhyoGaku")
            Me.columnKiboKeijoRiekiGaku = MyBase.Columns("KiboKeijoRiekiGaku")
            Me.columnNenkanYosoKoteihiGaku = MyBase.Columns("NenkanYosoKoteihiGaku")
            Me.columnYosoLimitRiekiRitsu = MyBase.Columns("YosoLimitRiekiRitsu")
            Me.columnJiyuShinryoChoseiRitsu = MyBase.Columns("JiyuShinryoChoseiRitsu")
            Me.columnSeizogenkaShiyoKbn = MyBase.Columns("SeizogenkaShiyoKbn")
            Me.columnKamokuTaikeiNaibuID = MyBase.Columns("KamokuTaikeiNaibuID")
            Me.columnKamokuTaikeiID = MyBase.Columns("KamokuTaikeiID")
            Me.columnKamokuTaikeiSubID = MyBase.Columns("KamokuTaikeiSubID")
            Me.columnGyoshuKbn = MyBase.Columns("GyoshuKbn")
            Me.columnKamokuTaikeiName = MyBase.Columns("KamokuTaikeiName")
            Me.columnShohizeiShiwakeSanshutsuKbn = MyBase.Columns("ShohizeiShiwakeSanshutsuKbn")
            Me.columnShohizeishinnkokushoKbn = MyBase.Columns("ShohizeishinnkokushoKbn")
            Me.columnGenkaHiritsu = MyBase.Columns("GenkaHiritsu")
            Me.columnShiwakeRowKbn = MyBase.Columns("ShiwakeRowKbn")
            Me.columnDenpyoNumberSaibanKbn = MyBase.Columns("DenpyoNumberSaibanKbn")
            Me.columnShiwakeSortNumber = MyBase.Columns("ShiwakeSortNumber")
            Me.columnSuitouchoIchiranDispKbn = MyBase.Columns("SuitouchoIchiranDispKbn")
            Me.columnDelDenpyoDispKbn = MyBase.Columns("DelDenpyoDispKbn")
            Me.columnKakuchoTekiyoInputKbn = MyBase.Columns("KakuchoTekiyoInputKbn")
            Me.columnTekiyoFuriganaSearchKbn = MyBase.Columns("TekiyoFuriganaSearchKbn")
            Me.columnShiwakeJishoKbn = MyBase.Columns("ShiwakeJishoKbn")
            Me.columnKanjoGuideSortNumber = MyBase.Columns("KanjoGuideSortNumber")
            Me.columnTekiyoGuideSortNumber = MyBase.Columns("TekiyoGuideSortNumber")
            Me.columnKanjoGuideDispKbn = MyBase.Columns("KanjoGuideDispKbn")
            Me.columnHojoGuideDispKbn = MyBase.Columns("HojoGuideDispKbn")
            Me.columnBumonGuideDispKbn = MyBase.Columns("BumonGuideDispKbn")
            Me.columnTekiyoGuideDispKbn = MyBase.Columns("TekiyoGuideDispKbn")
            Me.columnShohizeiGuideDispKbn = MyBase.Columns("ShohizeiGuideDispKbn")
            Me.columnZandakaDispKbn = MyBase.Columns("ZandakaDispKbn")
            Me.columnZandakaKamokuNaibuID1 = MyBase.Columns("ZandakaKamokuNaibuID1")
            Me.columnZandakaKamokuNaibuID2 = MyBase.Columns("ZandakaKamokuNaibuID2")
            Me.columnZandakaKamokuNaibuID3 = MyBase.Columns("ZandakaKamokuNaibuID3")
            Me.columnZandakaKamokuNaibuID4 = MyBase.Columns("ZandakaKamokuNaibuID4")
            Me.columnZandakaKamokuNaibuID5 = MyBase.Columns("ZandakaKamokuNaibuID5")
            Me.columnShiwakeInputStyleKbn = MyBase.Columns("ShiwakeInputStyleKbn")
            Me.columnZeiGakuShiwakeAutoKbn = MyBase.Columns("ZeiGakuShiwakeAutoKbn")
            Me.columnTsukijiKbn = MyBase.Columns("TsukijiKbn")
            Me.columnUchiwakeshoShiyoKbn = MyBase.Columns("UchiwakeshoShiyoKbn")
            Me.columnShiharaiChoshoShiyoKbn = MyBase.Columns("ShiharaiChoshoShiyoKbn")
            Me.columnJikkouKbn = MyBase.Columns("JikkouKbn")
            Me.columnKeisanKikankbn = MyBase.Columns("KeisanKikankbn")
            Me.columnShihankiKbn = MyBase.Columns("ShihankiKbn")
            Me.columnKeisanKikanFrom = MyBase.Columns("KeisanKikanFrom")
            Me.columnKeisanKikanTo = MyBase.Columns("KeisanKikanTo")
            Me.columnKessanTsukiShiteiKbn = MyBase.Columns("KessanTsukiShiteiKbn")
            Me.columnFromCFJigyoNendo = MyBase.Columns("FromCFJigyoNendo")
            Me.columnToCFJigyoNendo = MyBase.Columns("ToCFJigyoNendo")
            Me.columnZenkiKeisanKikanFrom = MyBase.Columns("ZenkiKeisanKikanFrom")
            Me.columnZenkiKeisanKikanTo = MyBase.Columns("ZenkiKeisanKikanTo")
            Me.columnZenzenkiKeisanKikanFrom = MyBase.Columns("ZenzenkiKeisanKikanFrom")
            Me.columnZenzenkiKeisanKikanTo = MyBase.Columns("ZenzenkiKeisanKikanTo")
            Me.columnCFKamokuTaikeiID = MyBase.Columns("CFKamokuTaikeiID")
            Me.columnCFKamokuTaikeiSubID = MyBase.Columns("CFKamokuTaikeiSubID")
            Me.columnUpdateVersion = MyBase.Columns("UpdateVersion")
            Me.columnNenIkkatsuKeisanTime = MyBase.Columns("NenIkkatsuKeisanTime")
            Me.columnNenIkkatsuKeisanHoho = MyBase.Columns("NenIkkatsuKeisanHoho")
            Me.columnShikinGuriKeisanKbn = MyBase.Columns("ShikinGuriKeisanKbn")
            Me.columnHaifuKeisanTokiKbn = MyBase.Columns("HaifuKeisanTokiKbn")
            Me.columnHaifuKeisanTokiKessanNashiKbn = MyBase.Columns("HaifuKeisanTokiKessanNashiKbn")
            Me.columnHaifuKeisanYokukiKbn = MyBase.Columns("HaifuKeisanYokukiKbn")
            Me.columnHaifuKeisanYokukiKessanNashiKbn = MyBase.Columns("HaifuKeisanYokukiKessanNashiKbn")
            Me.columnProjectCalcKbn = MyBase.Columns("ProjectCalcKbn")
            Me.columnProjectCalcHoho = MyBase.Columns("ProjectCalcHoho")
            Me.columnMishiyoKamokuHyojiKbn = MyBase.Columns("MishiyoKamokuHyojiKbn")
            Me.columnKazeiGyoshaCheckExecKbn = MyBase.Columns("KazeiGyoshaCheckExecKbn")
            Me.columnKamikiKazeiUriageShukeiKbn = MyBase.Columns("KamikiKazeiUriageShukeiKbn")
            Me.columnKamikiKyuyoShiharaiGakuShukeiKbn = MyBase.Columns("KamikiKyuyoShiharaiGakuShukeiKbn")
            Me.columnChohyoFontBoldKbn = MyBase.Columns("ChohyoFontBoldKbn")
            Me.columnChohyoFontOriginalActionKbn = MyBase.Columns("ChohyoFontOriginalActionKbn")
            Me.columnChohyoFontOriginalKbn = MyBase.Columns("ChohyoFontOriginalKbn")
            Me.columnDai4Shu5ShuMinashiShiireCheckExecKbn = MyBase.Columns("Dai4Shu5ShuMinashiShiireCheckExecKbn")
            Me.columnDai5Shu6ShuMinashiShiireCheckExecKbn = MyBase.Columns("Dai5Shu6ShuMinashiShiireCheckExecKbn")
            Me.columnZandakaDispPosition = MyBase.Columns("ZandakaDispPosition")
            Me.columnZandakaDispEmbedPosition = MyBase.Columns("ZandakaDispEmbedPosition")
            Me.columnUseBeforeTermNewTax = MyBase.Columns("UseBeforeTermNewTax")
            Me.columnFintechShiyoKbn = MyBase.Columns("FintechShiyoKbn")
            Me.columnImageDispPotision = MyBase.Columns("ImageDispPotision")
            Me.columnDenshiChoboShiyoKbn = MyBase.Columns("DenshiChoboShiyoKbn")
            Me.columnHistoryNonOutputPeriodKbn = MyBase.Columns("HistoryNonOutputPeriodKbn")
            Me.columnShiwakeFirstInputKbn = MyBase.Columns("ShiwakeFirstInputKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnNenIkkatsuKeisanType = MyBase.Columns("NenIkkatsuKeisanType")
            Me.columnZeinukiOmitZeiShiwakeKbn = MyBase.Columns("ZeinukiOmitZeiShiwakeKbn")
            Me.columnUseKeikasochiOutSide = MyBase.Columns("UseKeikasochiOutSide")
            Me.columnUseKeikasochiKimatsu = MyBase.Columns("UseKeikasochiKimatsu")
            Me.columnIsMenuZandakaReCalc = MyBase.Columns("IsMenuZandakaReCalc")
            Me.columnIsImageDisplay = MyBase.Columns("IsImageDisplay")
            Me.columnFiller1 = MyBase.Columns("Filler1")
            Me.columnFiller2 = MyBase.Columns("Filler2")
            Me.columnFiller3 = MyBase.Columns("Filler3")
            Me.columnFiller4 = MyBase.Columns("Filler4")
            Me.columnFiller5 = MyBase.Columns("Filler5")
            Me.columnFiller6 = MyBase.Columns("Filler6")
            Me.columnFiller7 = MyBase.Columns("Filler7")
            Me.columnFiller8 = MyBase.Columns("Filler8")
            Me.columnFiller9 = MyBase.Columns("Filler9")
            Me.columnFiller10 = MyBase.Columns("Filler10")
            Me.columnFiller11 = MyBase.Columns("Filler11")
            Me.columnFiller12 = MyBase.Columns("Filler12")
            Me.columnFiller13 = MyBase.Columns("Filler13")
            Me.columnFiller14 = MyBase.Columns("Filler14")
            Me.columnFiller15 = MyBase.Columns("Filler15")
        End Sub
        
    End Class
    
End Class
