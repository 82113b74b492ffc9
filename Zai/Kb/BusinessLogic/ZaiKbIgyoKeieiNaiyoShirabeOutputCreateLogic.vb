Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
	Inherits BusinessLogicBase

#Region "変数"

	''' <summary>
	''' 出力スタイルデータ
	''' </summary>
	Private outputStyleData As ZaiOutputStyleData

	''' <summary>
	''' 出力スタイルデータ行
	''' </summary>
	Private outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

	''' <summary>
	''' 全社人数データ
	''' </summary>
	Private zenshaNinzuData As Zai.Fw.Data.ZaiZenshaNinzuData

	''' <summary>
	''' 全社人数データ行配列
	''' </summary>
	Private tokiZenshaNinzuDataRow() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow

	''' <summary>
	''' 全社人数データ行配列
	''' </summary>
	Private zenkiZenshaNinzuDataRow() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow

	''' <summary>
	''' 資金繰りデータ
	''' </summary>
	Private shikinGuriData As Zai.Fw.Data.ZaiShikinGuriData

	''' <summary>
	''' 資金繰りデータ行
	''' </summary>
	Private shikinGuriDataRow As ZaiShikinGuriData.M_ZaiShikinGuriRow

	''' <summary>
	''' 基礎情報データ
	''' </summary>
	Private basicInfoData As Zai.Fw.Data.ZaiBasicInfoData

	''' <summary>
	''' 事務所情報データ
	''' </summary>
	Private jimushoInfoData As CmmJimushoInfoData

	''' <summary>
	''' 事務所情報データ行
	''' </summary>
	Private jimushoInfoDataRow As CmmJimushoInfoData.M_CmmJimushoInfoRow

	''' <summary>
	''' 月数データ
	''' </summary>
	Private tsukisuData As Zai.Fw.Data.CZaiTsukisuData

	''' <summary>
	''' 月数データ行
	''' </summary>
	Private tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

#Region "勘定科目残高データ"

	''' <summary>
	''' 勘定科目残高データ
	''' </summary>
	Private kamokuZandakaData As Zai.Fw2.Data.CZaiKamokuZandakaData

	''' <summary>
	''' 合計勘定科目残高データ
	''' </summary>
	Private gokeiKamokuZandakaTokiData As CZaiGokeiKamokuZandakaData

	''' <summary>
	''' 合計勘定科目残高データ行
	''' </summary>
	Private gokeiKamokuZandakaTokiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 合計勘定科目残高データ
	''' </summary>
	Private gokeiKamokuZandakaZenkiData As CZaiGokeiKamokuZandakaData

	''' <summary>
	''' 合計勘定科目残高データ行
	''' </summary>
	Private gokeiKamokuZandakaZenkiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 合計勘定科目残高データ
	''' </summary>
	Private gokeiKamokuZandakaZenzenkiData As CZaiGokeiKamokuZandakaData

	''' <summary>
	''' 合計勘定科目残高データ行
	''' </summary>
	Private gokeiKamokuZandakaZenzenkiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ
	''' </summary>
	Private kamokuZandakaTokiData As Zai.Fw2.Data.CZaiKamokuZandakaData

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private kamokuZandakaTokiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ
	''' </summary>
	Private kamokuZandakaZenkiData As Zai.Fw2.Data.CZaiKamokuZandakaData

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private kamokuZandakaZenkiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ
	''' </summary>
	Private kamokuZandakaZenzenkiData As Zai.Fw2.Data.CZaiKamokuZandakaData

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private kamokuZandakaZenzenkiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

#End Region

	''' <summary>
	''' 月数データ
	''' </summary>
	Private tokiTsukisuData As Zai.Fw.Data.CZaiTsukisuData

	''' <summary>
	''' 月数データ
	''' </summary>
	Private zenkiTsukisuData As Zai.Fw.Data.CZaiTsukisuData

#Region "勘定科目範囲データ"
	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoHokenshinryoNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoHokenshinryoNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoHokenshinryoGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoHokenshinryoGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoJiyushinryoNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoJiyushinryoNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoJiyushinryoGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoJiyushinryoGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoKyuyohi As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoKyuyohi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoYakuinhoshu As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoYakuinhoshu() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoIyakuhinhi As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoIyakuhinhi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoShinryoZairyohi As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoShinryoZairyohi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoKyushokuZairyohi As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoKyushokuZairyohi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoIryoKiguBihin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoIryoKiguBihin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoItakuhi As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoItakuhi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoKokuhoNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoKokuhoNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoKenhoNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoKenhoNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoSeihoNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoSeihoNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoSonotaNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoSonotaNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoKokuhoGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoKokuhoGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoKenhoGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoKenhoGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoSeihoGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoSeihoGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoSonotaGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoSonotaGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoJibaiNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoJibaiNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeRangeIgyoRosaiNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeRangeIgyoRosaiNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoIppanNyuin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoIppanNyuin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoJibaiGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoJibaiGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoRosaiGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoRosaiGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoIppanGairai As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoIppanGairai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoSonotaShueki As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoSonotaShueki() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeTozashisan As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeTozashisan() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowIgyoKimatsuZairyoTanaoroshi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeSknGenkinAndRyudoseiYokin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

	''' <summary>
	''' 勘定科目範囲データ
	''' </summary>
	Private kanjoKamokuDataRangeIgyoSonotaShunyu As ZaiKanjoKamokuData

	''' <summary>
	''' 勘定科目範囲データ行
	''' </summary>
	Private kanjoKamokuDataRowRangeIgyoSonotaShunyu() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
#End Region

#Region "合計勘定科目データ"

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataJunUriage As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowJunUriage() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataUriageGenka As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowUriageGenka() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataEigyogaiHiyo As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowEigyogaiHiyo() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataKeijoSoneki As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowKeijoSoneki() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataTokubetsuSonshitsu As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowTokubetsuSonshitsu() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataKyuyohi As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowKyuyohi() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataZeibikimaeTokiRieki As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowZeibikimaeTokiRieki() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataZairyohi As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowZairyohi() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataRyudoShisan As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowRyudoShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataKoteiShisan As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowKoteiShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataShisan As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataRyudoFusai As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowRyudoFusai() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 合計勘定科目データ
	''' </summary>
	Private gokeiKamokuDataJunShisan As ZaiGokeiKamokuData

	''' <summary>
	''' 合計勘定科目データ行
	''' </summary>
	Private gokeiKamokuDataRowJunShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

#End Region

#Region "勘定科目残高データ（C）"

#Region "勘定科目"

#Region "通常項目"


	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoHokenshinryoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoHokenshinryoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoJiyushinryoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoJiyushinryoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoJiyushinryoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoJiyushinryoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoYakuinhoshuDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoYakuinhoshuDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoYakuinhoshuDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoIyakuhinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoIyakuhinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoIyakuhinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoShinryoZairyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoShinryoZairyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoShinryoZairyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoKyushokuZairyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoKyushokuZairyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoKyushokuZairyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoIryoKiguBihinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoIryoKiguBihinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoIryoKiguBihinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoItakuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoItakuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoItakuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoKokuhoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoKenhoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoSeihoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoSonotaNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoKokuhoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoKenhoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoSeihoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoSonotaGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoJibaiNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoRosaiNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoIppanNyuinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoJibaiGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoRosaiGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoIppanGairaiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoSonotaShunyuDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoSonotaShuekiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoSonotaShuekiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoSonotaShuekiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeTozashisanDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeTozashisanDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeTozashisanDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiIgyoKimatsuZairyoTanaoroshiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiIgyoKimatsuZairyoTanaoroshiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiIgyoKimatsuZairyoTanaoroshiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeSknGenkinAndRyudoseiYokinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeSknGenkinAndRyudoseiYokinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeSknGenkinAndRyudoseiYokinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

#End Region

#End Region

#Region "事業活動"

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiJunUriageDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiJunUriageDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiJunUriageDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiEigyogaiHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiKeijoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiKeijoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiKeijoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiTokubetsuSonshitsuDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRangeIgyoKyuyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRangeIgyoKyuyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiRangeIgyoKyuyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiZeibikimaeTokiRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiZeibikimaeTokiRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRyudoShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRyudoShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiKoteiShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiKoteiShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiRyudoFusaiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiRyudoFusaiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiJunShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiJunShisanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private tokiSonotaZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenkiSonotaZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

	''' <summary>
	''' 勘定科目残高データ行
	''' </summary>
	Private zenzenkiSonotaZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

#End Region

#End Region

	''' <summary>
	''' 業種
	''' </summary>
	Private gyoshuKbn As String

	''' <summary>
	''' 案分率
	''' </summary>
	Private anbunritsu As Decimal

	''' <summary>
	''' 調整率
	''' </summary>
	Private choseiritsu As Decimal

	''' <summary>
	''' 書式取得済フラグ
	''' </summary>
	Private isOutputFlag As Boolean

#End Region

End Class
