Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

''' <summary>
''' 【在財務】建設業用営業内容調べ出力用ロジッククラス
''' </summary>
<ClassVersionAttribute("1.8.0")> _
Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
  Inherits BusinessLogicBase

#Region "メンバー変数"

  '当期 範囲 給料賃金
  ''' <summary>
  ''' Each item keeps a dataset field and a row array typed to that dataset's nested row class,
  ''' repeated for three periods. toki is the current period, zenki the one before and zenzenki
  ''' the one before that. The arrays have no bound, so each stays Nothing until assigned; test
  ''' for Nothing before reading Length or indexing. Being Private in a Partial class, these
  ''' fields are visible to every declaration of this class and to nothing outside it.
  ''' </summary>
  Private tokiRangeKyuryochinginDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 給料賃金
  Private zenkiRangeKyuryochinginDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前々期 範囲 給料賃金
  ''' <summary>
  ''' Every period has its own pair of fields and nothing is shared between them, so assigning the
  ''' current-period array leaves the prior-period arrays as they were.
  ''' </summary>
  Private zenzenkiRangeKyuryochinginDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 販管費福利厚生費
  Private tokiRangeHanFukuriKoseihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 販管費福利厚生費(CZaiKamokuZandaka)
  Private zenkiRangeHanFukuriKoseihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前々期 範囲 販管費福利厚生費
  Private zenzenkiRangeHanFukuriKoseihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 販管費消耗品費
  Private tokiRangeHanShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 販管費消耗品費
  Private zenkiRangeHanShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 販管費消耗品費
  Private zenzenkiRangeHanShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 販管費地代家賃
  Private tokiRangeHanChidaiYachinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 販管費地代家賃
  Private zenkiRangeHanChidaiYachinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 販管費地代家賃
  Private zenzenkiRangeHanChidaiYachinDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 営業販管 減価償却費(CZaiKamokuZandaka)
  ''' <summary>
  ''' VB identifiers are case-insensitive, so GenkAshokyakuhi and GenkaShokyakuhi are the same
  ''' name. Any casing reaches this field, and a second field differing only in case would not
  ''' compile.
  ''' </summary>
  Private tokiRangeEigyoHanGenkAshokyakuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 営業販管 減価償却費
  ''' <summary>
  ''' Same case-insensitive spelling as the current-period array above; the suffix DataRow is the
  ''' only real difference from the dataset field's name.
  ''' </summary>
  Private zenkiRangeEigyoHanGenkAshokyakuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前々期 範囲 営業販管 減価償却費
  Private zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 販管費旅費交通費
  ''' <summary>
  ''' This trio has no Range in its names, unlike the neighbouring cost fields, so a search on the
  ''' Range prefix will not find it.
  ''' </summary>
  Private tokiHanRyohiKotsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 販管費旅費交通費
  Private zenkiHanRyohiKotsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前々期 範囲 販管費旅費交通費
  Private zenzenkiHanRyohiKotsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 販売管理費 通信費
  Private tokiRangeHanTsushinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 販売管理費 通信費
  Private zenkiRangeHanTsushinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前々期 範囲 販売管理費 通信費
  Private zenzenkiRangeHanTsushinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 販管費車両費
  Private tokiRangeHanSharyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 販管費車両費
  Private zenkiRangeHanSharyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 販管費車両費
  Private zenzenkiRangeHanSharyohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 営業販管　広告宣伝費
  Private tokiRangeEigyoHanKokokuSendenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 営業販管　広告宣伝費
  Private zenkiRangeEigyoHanKokokuSendenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 営業販管　広告宣伝費
  Private zenzenkiRangeEigyoHanKokokuSendenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 営業販管　接待交際費
  Private tokiRangeEigyoHanSettaiKosaihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 営業販管　接待交際費
  Private zenkiRangeEigyoHanSettaiKosaihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 営業販管　接待交際費
  Private zenzenkiRangeEigyoHanSettaiKosaihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価　仮設経費
  ''' <summary>
  ''' KAsetsu and Kasetsu differ only in case, so they name the same thing; this array is still
  ''' distinct from the dataset field because of its DataRow suffix.
  ''' </summary>
  Private tokiRangeKenKAsetsuKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価　仮設経費
  Private zenkiRangeKenKAsetsuKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価　仮設経費
  Private zenzenkiRangeKenKAsetsuKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価　動力用水光熱費
  Private tokiRangeKenDoryokuyoKonetsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価　動力用水光熱費
  Private zenkiRangeKenDoryokuyoKonetsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価　動力用水光熱費
  Private zenzenkiRangeKenDoryokuyoKonetsuhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価　運搬費
  Private tokiRangeKenUnpanhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価　運搬費
  Private zenkiRangeKenUnpanhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価　運搬費
  Private zenzenkiRangeKenUnpanhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価　機械等経費
  Private tokiRangeKenKikaitoKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価　機械等経費
  Private zenkiRangeKenKikaitoKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価　機械等経費
  Private zenzenkiRangeKenKikaitoKeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価　設計費
  Private tokiRangeKenSekkeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価　設計費
  Private zenkiRangeKenSekkeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価　設計費
  Private zenzenkiRangeKenSekkeihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価　労務管理費
  Private tokiRangeKenRomuKanrihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価　労務管理費
  Private zenkiRangeKenRomuKanrihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価　労務管理費
  Private zenzenkiRangeKenRomuKanrihiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価 経費　人件費
  Private tokiRangeKenKeihiJinkenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価 経費　人件費
  Private zenkiRangeKenKeihiJinkenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価 経費　人件費
  Private zenzenkiRangeKenKeihiJinkenhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 製造   消耗品費
  Private tokiRangeSeiShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 製造  消耗品費
  Private zenkiRangeSeiShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 製造  消耗品費
  ''' <summary>
  ''' These are manufacturing consumables (Sei prefix). They are separate fields from the selling
  ''' and admin consumables under HanShomohinhi, and each set has its own three periods.
  ''' </summary>
  Private zenzenkiRangeSeiShomohinhiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 原価 保証費
  Private tokiRangeKenHoshohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前期 範囲 原価 保証費
  Private zenkiRangeKenHoshohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '前前期 範囲 原価 保証費
  Private zenzenkiRangeKenHoshohiDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

  '当期 範囲 完成売上高
  ''' <summary>
  ''' From here on the fields hold subtotal balances in CZaiGokeiKamokuZandakaData rather than
  ''' account balances. Their arrays take only C_ZaiGokeiKamokuZandakaRow, the row class nested in
  ''' that type, so they are not interchangeable with the account arrays above.
  ''' </summary>
  Private tokiRangeKenKanseiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 完成売上高
  Private zenkiRangeKenKanseiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 完成売上高
  Private zenzenkiRangeKenKanseiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 兼業売上高
  ''' <summary>
  ''' Side-business sales are kept in a different field from completed-work sales, and both are
  ''' apart from the overall sales fields further down.
  ''' </summary>
  Private tokiRangeKenKengyoUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 兼業売上高
  Private zenkiRangeKenKengyoUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 兼業売上高
  Private zenzenkiRangeKenKengyoUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 製造原価
  Private tokiRangeSeizogenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 製造原価
  Private zenkiRangeSeizogenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 製造原価
  Private zenzenkiRangeSeizogenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 兼業売上原価
  Private tokiRangeKenKengyoUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 兼業売上原価
  Private zenkiRangeKenKengyoUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 兼業売上原価
  Private zenzenkiRangeKenKengyoUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 売上総損益
  ''' <summary>
  ''' The names in this block drop the Range prefix even though their comments still say 範囲.
  ''' </summary>
  Private tokiUriageSoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 売上総損益
  Private zenkiUriageSoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 売上総損益
  Private zenzenkiUriageSoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 販売管理費合計
  Private tokiHankanhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 販売管理費合計
  Private zenkiHankanhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 販売管理費合計
  Private zenzenkiHankanhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 営業損益
  ''' <summary>
  ''' This is spelled Sonneki, while the gross and ordinary figures use Soneki, so a text search
  ''' on one spelling misses the other.
  ''' </summary>
  Private tokiEigyoSonnekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 営業損益
  Private zenkiEigyoSonnekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 営業損益
  Private zenzenkiEigyoSonnekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 営業外収益
  Private tokiEigyogaiShuekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 営業外収益
  Private zenkiEigyogaiShuekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 営業外収益
  Private zenzenkiEigyogaiShuekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 営業外費用
  Private tokiEigyogaiHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 営業外費用
  Private zenkiEigyogaiHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 営業外費用
  Private zenzenkiEigyogaiHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 経常損益
  Private tokiKeijoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 経常損益
  Private zenkiKeijoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 経常損益
  Private zenzenkiKeijoSonekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 特別利益
  Private tokiTokubetsuRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 特別利益
  Private zenkiTokubetsuRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 特別利益
  Private zenzenkiTokubetsuRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 特別損失
  Private tokiTokubetsuSonshitsuDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 特別損失
  Private zenkiTokubetsuSonshitsuDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 特別損失
  Private zenzenkiTokubetsuSonshitsuDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 税引前当期利益
  ''' <summary>
  ''' The first toki, zenki or zenzenki is the period prefix; TokiRieki belongs to the item name.
  ''' zenkiZeibikimaeTokiRieki is therefore the prior period's value of this item, not the current
  ''' one's.
  ''' </summary>
  Private tokiZeibikimaeTokiRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 税引前当期利益
  Private zenkiZeibikimaeTokiRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 税引前当期利益
  Private zenzenkiZeibikimaeTokiRiekiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow


#Region "雛形変更により追加"

  '20100225 当期 範囲 人件費
  ''' <summary>
  ''' This subtotal is a separate field, of a different type, from the account-level cost field
  ''' KenKeihiJinkenhi.
  ''' </summary>
  Private tokiJinkenhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前期 範囲 人件費
  Private zenkiJinkenhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前前期 範囲 人件費
  Private zenzenkiJinkenhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
#End Region

  '当期 範囲 材料費
  Private tokiZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 材料費
  Private zenkiZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 材料費
  Private zenzenkiZairyohiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 労務費
  Private tokiRomuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 労務費
  Private zenkiRomuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 範囲 労務費
  Private zenzenkiRomuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

#Region "雛形変更により追加"
  '20100225 当期 範囲 外注費
  Private tokiGaichuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前期 範囲 外注費
  Private zenkiGaichuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前前期 範囲 外注費
  Private zenzenkiGaichuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow


  '20100225 当期 範囲 経費
  Private tokiKeihiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前期 範囲 経費
  Private zenkiKeihiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
  '20100225 前前期 範囲 経費
  Private zenzenkiKeihiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow


  '20100225 当期 範囲 当期総製造費用
  ''' <summary>
  ''' As with the pre-tax profit fields, only the leading word gives the period. In
  ''' tokiTokiSoSeizoHiyo the second Toki is part of the item name.
  ''' </summary>
  Private tokiTokiSoSeizoHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前期 範囲 当期総製造費用
  Private zenkiTokiSoSeizoHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
  '20100225 前前期 範囲 当期総製造費用
  Private zenzenkiTokiSoSeizoHiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
#End Region

  '当期 範囲 売上高
  ''' <summary>
  ''' These names end in Data, unlike most fields above. They are distinct from the completed-work
  ''' and side-business sales fields.
  ''' </summary>
  Private tokiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
  '前期 範囲 売上高
  Private zenkiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
  '前前期 範囲 売上高
  Private zenzenkiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow


  '当期 範囲 売上原価
  ''' <summary>
  ''' Overall cost of sales is its own field, separate from the manufacturing cost subtotal and
  ''' the side-business cost of sales.
  ''' </summary>
  Private tokiUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
  '前期 範囲 売上原価
  Private zenkiUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
  '前前期 範囲 売上原価
  Private zenzenkiUriageGenkaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 その他原価・経費計
  ''' <summary>
  ''' This total is held per period just like the itemised fields, with its own pair for each
  ''' period.
  ''' </summary>
  Private tokiSonotaGokeiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 その他原価・経費計
  Private zenkiSonotaGokeiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前々期 その他原価・経費計
  Private zenzenkiSonotaGokeiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

#Region "雛形変更により追加"
  '20100225 当期 範囲 総工事費用
  ''' <summary>
  ''' The name is spelled Soukoji with a u, unlike the So used in UriageSoSoneki and
  ''' TokiSoSeizoHiyo, so a search on one spelling misses the other.
  ''' </summary>
  Private tokiSoukojihiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前期 範囲 総工事費用
  Private zenkiSoukojihiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '20100225 前々期 範囲 総工事費用
  Private zenzenkiSoukojihiyoDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
#End Region

#Region "追加 20100427"

  '当期 範囲 人件費・労務費
  ''' <summary>
  ''' This combined figure is a separate field from both the Jinkenhi and the Romuhi subtotals.
  ''' </summary>
  Private tokiJinkenRomuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 人件費・労務費
  Private zenkiJinkenRomuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前前期 範囲 人件費・労務費
  Private zenzenkiJinkenRomuhiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '当期 範囲 その他経費
  Private tokiSonotaKeihiGokeiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前期 範囲 その他経費
  Private zenkiSonotaKeihiGokeiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

  '前前期 範囲 その他経費
  Private zenzenkiSonotaKeihiGokeiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

#End Region

#End Region

End Class
